Imports DevExpress.XtraReports.UI
Imports DigitalRules
Imports System.Drawing
Imports DigitalRules.ReportTranslations
Imports Ixtavex.Common

''' <summary>
''' Notice report with four nested levels that share bindReport: fleets sorted by Nombre, then
''' driver or vehicle by Descripcion, then reason by NombreCategoria, then notices by
''' FechaEnvio.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class repAvisosProximasDescargas
    Inherits DevExpress.XtraReports.UI.XtraReport
    Implements DigitalReports.IReport

    ''' <summary>
    ''' content is read before anything else, so it must not be Nothing. It must expose the
    ''' Flotas paths that the bands bind to.
    ''' </summary>
    Friend Sub New(ByVal content As AvisosProximasRevisionesDescargas.IReport)
        ' The base report must exist before InitializeComponent adds its bands and sets its data
        ' source.
        MyBase.New()

        'This call is required by the Designer.
        InitializeComponent()

        ' This must follow InitializeComponent, which always sets AfterBand. The break falls
        ' after each fleet's driver and vehicle list, so the next fleet starts on a new page.
        If content.BreakAfterFleet Then
            DetailReport1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        Else
            ' With no break, fleets follow one another on the same page, and GroupHeader1 still
            ' opens each fleet's driver and vehicle list with its name.
            DetailReport1.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        End If

        ' This replaces the design-time type with the real data. Every nested band reads
        ' through this one binding source.
        bindReport.DataSource = content

    End Sub


    ''' <summary>
    ''' Hands the whole report to Util.PreviewReport. The bands have data only after the constructor
    ''' has set bindReport, so preview a constructed instance.
    ''' </summary>
    Public Sub DisplayPreview() Implements DigitalReports.IReport.DisplayPreview
        Util.PreviewReport(Me)
    End Sub

#Region " Designer generated code "

    ''' <summary>
    ''' Disposing components also releases bindReport, because InitializeComponent created it inside
    ''' that container.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose and not from a finalizer, as in the
        ' standard dispose pattern.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Designer.
    ' It can be modified using the Designer.  Do not modify it
    ' using the code editor.
    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repAvisosProximasDescargas))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand
        Me.DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.DetailReport2 = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail3 = New DevExpress.XtraReports.UI.DetailBand
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.DetailReport3 = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail4 = New DevExpress.XtraReports.UI.DetailBand
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTelefono = New DevExpress.XtraReports.UI.XRLabel
        Me.XrFechaEnvio = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.bindReport = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.bindReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrPictureBox2, Me.XrLabel10})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 127
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SubTitle")})
        Me.XrLabel4.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        '
        'XrPictureBox2
        '
        resources.ApplyResources(Me.XrPictureBox2, "XrPictureBox2")
        Me.XrPictureBox2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPictureBox2.Dpi = 254.0!
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrPictureBox2.StylePriority.UseBorderColor = False
        Me.XrPictureBox2.StylePriority.UseBorders = False
        '
        'XrLabel10
        '
        resources.ApplyResources(Me.XrLabel10, "XrLabel10")
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Title")})
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.StylePriority.UseBackColor = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel4})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 87
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrPanel4
        '
        resources.ApplyResources(Me.XrPanel4, "XrPanel4")
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel4.Dpi = 254.0!
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo2, "XrPageInfo2")
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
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
        Me.Detail1.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Nombre", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        resources.ApplyResources(Me.Detail1, "Detail1")
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.GroupHeader1, Me.DetailReport2})
        Me.DetailReport1.DataMember = "Flotas.ConductorVehiculo"
        Me.DetailReport1.DataSource = Me.bindReport
        Me.DetailReport1.Dpi = 254.0!
        Me.DetailReport1.Level = 0
        Me.DetailReport1.Name = "DetailReport1"
        Me.DetailReport1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        resources.ApplyResources(Me.DetailReport1, "DetailReport1")
        '
        'Detail2
        '
        Me.Detail2.Dpi = 254.0!
        Me.Detail2.Height = 0
        Me.Detail2.Name = "Detail2"
        Me.Detail2.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Descripcion", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        resources.ApplyResources(Me.Detail2, "Detail2")
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.Height = 85
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.Nombre", " Flota: {0}")})
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        '
        'DetailReport2
        '
        Me.DetailReport2.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail3, Me.GroupHeader2, Me.DetailReport3})
        Me.DetailReport2.DataMember = "Flotas.ConductorVehiculo.Categorias"
        Me.DetailReport2.DataSource = Me.bindReport
        Me.DetailReport2.Dpi = 254.0!
        Me.DetailReport2.Level = 0
        Me.DetailReport2.Name = "DetailReport2"
        resources.ApplyResources(Me.DetailReport2, "DetailReport2")
        '
        'Detail3
        '
        Me.Detail3.Dpi = 254.0!
        Me.Detail3.Height = 0
        Me.Detail3.Name = "Detail3"
        Me.Detail3.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("NombreCategoria", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        resources.ApplyResources(Me.Detail3, "Detail3")
        '
        'GroupHeader2
        '
        resources.ApplyResources(Me.GroupHeader2, "GroupHeader2")
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2})
        Me.GroupHeader2.Dpi = 254.0!
        Me.GroupHeader2.Height = 85
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatEveryPage = True
        Me.GroupHeader2.StylePriority.UseBackColor = False
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.ConductorVehiculo.Descripcion", "{0}")})
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        '
        'DetailReport3
        '
        Me.DetailReport3.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail4, Me.GroupHeader3})
        Me.DetailReport3.DataMember = "Flotas.ConductorVehiculo.Categorias.Avisos"
        Me.DetailReport3.DataSource = Me.bindReport
        Me.DetailReport3.Dpi = 254.0!
        Me.DetailReport3.Level = 0
        Me.DetailReport3.Name = "DetailReport3"
        resources.ApplyResources(Me.DetailReport3, "DetailReport3")
        '
        'Detail4
        '
        Me.Detail4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.XrTelefono, Me.XrFechaEnvio})
        Me.Detail4.Dpi = 254.0!
        Me.Detail4.Height = 64
        Me.Detail4.Name = "Detail4"
        Me.Detail4.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FechaEnvio", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        resources.ApplyResources(Me.Detail4, "Detail4")
        '
        'XrLabel6
        '
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.ConductorVehiculo.Categorias.Avisos.EstadoAviso")})
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseFont = False
        '
        'XrTelefono
        '
        resources.ApplyResources(Me.XrTelefono, "XrTelefono")
        Me.XrTelefono.CanGrow = False
        Me.XrTelefono.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.ConductorVehiculo.Categorias.Avisos.Telefono")})
        Me.XrTelefono.Dpi = 254.0!
        Me.XrTelefono.Multiline = True
        Me.XrTelefono.Name = "XrTelefono"
        Me.XrTelefono.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTelefono.StylePriority.UseBackColor = False
        Me.XrTelefono.StylePriority.UseFont = False
        '
        'XrFechaEnvio
        '
        resources.ApplyResources(Me.XrFechaEnvio, "XrFechaEnvio")
        Me.XrFechaEnvio.CanGrow = False
        Me.XrFechaEnvio.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.ConductorVehiculo.Categorias.Avisos.FechaEnvio")})
        Me.XrFechaEnvio.Dpi = 254.0!
        Me.XrFechaEnvio.Multiline = True
        Me.XrFechaEnvio.Name = "XrFechaEnvio"
        Me.XrFechaEnvio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrFechaEnvio.StylePriority.UseBackColor = False
        Me.XrFechaEnvio.StylePriority.UseFont = False
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9})
        Me.GroupHeader3.Dpi = 254.0!
        Me.GroupHeader3.Height = 146
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.RepeatEveryPage = True
        resources.ApplyResources(Me.GroupHeader3, "GroupHeader3")
        '
        'XrLabel3
        '
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flotas.ConductorVehiculo.Categorias.NombreCategoria", "Motivo: {0}")})
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseFont = False
        '
        'XrLabel7
        '
        resources.ApplyResources(Me.XrLabel7, "XrLabel7")
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseFont = False
        '
        'XrLabel8
        '
        resources.ApplyResources(Me.XrLabel8, "XrLabel8")
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.StylePriority.UseBackColor = False
        Me.XrLabel8.StylePriority.UseFont = False
        '
        'XrLabel9
        '
        resources.ApplyResources(Me.XrLabel9, "XrLabel9")
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseFont = False
        '
        'bindReport
        '
        Me.bindReport.DataSource = GetType(DigitalReports.AvisosProximasRevisionesDescargas.IReport)
        '
        'repAvisosProximasDescargas
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter, Me.DetailReport})
        Me.DataSource = Me.bindReport
        Me.Dpi = 254.0!
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repAvisosProximasDescargas.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repAvisosProximasDescargas.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repAvisosProximasDescargas.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repAvisosProximasDescargas.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repAvisosProximasDescargas.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("repAvisosProximasDescargas.ExportOptions.Pdf.DocumentOptions.Application")
        Me.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("repAvisosProximasDescargas.ExportOptions.Pdf.DocumentOptions.Author")
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("repAvisosProximasDescargas.ExportOptions.Pdf.DocumentOptions.Keywords")
        Me.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("repAvisosProximasDescargas.ExportOptions.Pdf.DocumentOptions.Subject")
        Me.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("repAvisosProximasDescargas.ExportOptions.Pdf.DocumentOptions.Title")
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repAvisosProximasDescargas.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repAvisosProximasDescargas.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repAvisosProximasDescargas.ExportOptions.Xlsx.SheetName")
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 66, 61)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "9.2"
        resources.ApplyResources(Me, "$this")
        CType(Me.bindReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents bindReport As System.Windows.Forms.BindingSource
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' DetailReport1 is the only band level whose PageBreak the constructor overrides after the
    ''' designer has set it.
    ''' </summary>
    Friend WithEvents DetailReport1 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail2 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport2 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail3 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport3 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail4 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Bound to Avisos.Telefono. Its BeforePrint handler replaces the text when it is blank.
    ''' </summary>
    Friend WithEvents XrTelefono As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Bound to Avisos.FechaEnvio with no format string. Its BeforePrint handler parses this text
    ''' back into a date.
    ''' </summary>
    Friend WithEvents XrFechaEnvio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel4 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel

#End Region

    ''' <summary>
    ''' Only the date part is compared, so either sentinel date prints as dashes whatever its
    ''' time of day.
    ''' </summary>
    Private Sub XrFechaEnvio_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrFechaEnvio.BeforePrint

        ' By BeforePrint the label already holds the bound value, so the date is recovered from
        ' its string form.
        Dim value As String = CType(sender, XRLabel).Text
        ' Parse throws FormatException if the text is not a date, for example an empty value.
        Dim fechaEnvio As DateTime = DateTime.Parse(value)

        ' For example, DateNull's day at 10:30 matches DateNull.Date and prints as dashes. Any
        ' other day keeps the text as bound.
        If fechaEnvio.Date = Ixtavex.Common.Constants.DateInfinite.Date OrElse fechaEnvio.Date = Ixtavex.Common.Constants.DateNull.Date Then
            CType(sender, XRLabel).Text = "   ---"
        End If

    End Sub

    ''' <summary>
    ''' Trimming first makes a phone of only spaces print as dashes too.
    ''' </summary>
    Private Sub XrTelefono_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTelefono.BeforePrint

        ' The label already holds the bound phone text when this handler runs.
        Dim value As String = CType(sender, XRLabel).Text
        ' Only the local copy is trimmed, so a phone that is not blank keeps its original spacing
        ' on the label.
        value = value.Trim()

        ' For example, "   " trims to "" and prints as dashes, while "123" is left as bound.
        If String.IsNullOrEmpty(value) Then
            CType(sender, XRLabel).Text = "   ---"
        End If

    End Sub

End Class
