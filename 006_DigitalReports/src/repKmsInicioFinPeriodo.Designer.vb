Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports Ixtavex.Common
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repKmsInicioFinPeriodo
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer.
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Designer.
    ' It can be modified using the Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repKmsInicioFinPeriodo))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.iTotalRecorrido = New DevExpress.XtraReports.UI.XRLabel
        Me.iKmsFinales = New DevExpress.XtraReports.UI.XRLabel
        Me.iFechaInicial = New DevExpress.XtraReports.UI.XRLabel
        Me.iMatricula = New DevExpress.XtraReports.UI.XRLabel
        Me.iKmsIniciales = New DevExpress.XtraReports.UI.XRLabel
        Me.iFechaFinal = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblTitol = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel
        Me.pageFoot2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.pageFoot1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule
        Me.bindReport = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.colMatricula = New DevExpress.XtraReports.UI.XRLabel
        Me.colFechaInicial = New DevExpress.XtraReports.UI.XRLabel
        Me.colKmsIniciales = New DevExpress.XtraReports.UI.XRLabel
        Me.colKmsFinales = New DevExpress.XtraReports.UI.XRLabel
        Me.colFechaFinal = New DevExpress.XtraReports.UI.XRLabel
        Me.colTotalRecorrido = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.XrControlStyle2 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        CType(Me.bindReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.iTotalRecorrido, Me.iKmsFinales, Me.iFechaInicial, Me.iMatricula, Me.iKmsIniciales, Me.iFechaFinal})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 64
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.StylePriority.UseBackColor = False
        '
        'iTotalRecorrido
        '
        resources.ApplyResources(Me.iTotalRecorrido, "iTotalRecorrido")
        Me.iTotalRecorrido.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Total")})
        Me.iTotalRecorrido.Dpi = 254.0!
        Me.iTotalRecorrido.EvenStyleName = "XrControlStyle1"
        Me.iTotalRecorrido.Name = "iTotalRecorrido"
        Me.iTotalRecorrido.OddStyleName = "XrControlStyle2"
        Me.iTotalRecorrido.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 19, 10, 0, 254.0!)
        Me.iTotalRecorrido.StylePriority.UseFont = False
        Me.iTotalRecorrido.StylePriority.UseForeColor = False
        Me.iTotalRecorrido.StylePriority.UsePadding = False
        Me.iTotalRecorrido.StylePriority.UseTextAlignment = False
        Me.iTotalRecorrido.WordWrap = False
        '
        'iKmsFinales
        '
        resources.ApplyResources(Me.iKmsFinales, "iKmsFinales")
        Me.iKmsFinales.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KmsFinales")})
        Me.iKmsFinales.Dpi = 254.0!
        Me.iKmsFinales.EvenStyleName = "XrControlStyle1"
        Me.iKmsFinales.Name = "iKmsFinales"
        Me.iKmsFinales.OddStyleName = "XrControlStyle2"
        Me.iKmsFinales.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 10, 0, 254.0!)
        Me.iKmsFinales.StylePriority.UseFont = False
        Me.iKmsFinales.StylePriority.UseForeColor = False
        Me.iKmsFinales.StylePriority.UsePadding = False
        Me.iKmsFinales.StylePriority.UseTextAlignment = False
        Me.iKmsFinales.WordWrap = False
        '
        'iFechaInicial
        '
        resources.ApplyResources(Me.iFechaInicial, "iFechaInicial")
        Me.iFechaInicial.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FechaInicial", "{0:dd/MM/yyyy}")})
        Me.iFechaInicial.Dpi = 254.0!
        Me.iFechaInicial.EvenStyleName = "XrControlStyle1"
        Me.iFechaInicial.Name = "iFechaInicial"
        Me.iFechaInicial.OddStyleName = "XrControlStyle2"
        Me.iFechaInicial.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 10, 0, 254.0!)
        Me.iFechaInicial.StylePriority.UseFont = False
        Me.iFechaInicial.StylePriority.UsePadding = False
        Me.iFechaInicial.StylePriority.UseTextAlignment = False
        Me.iFechaInicial.WordWrap = False
        '
        'iMatricula
        '
        resources.ApplyResources(Me.iMatricula, "iMatricula")
        Me.iMatricula.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Matricula")})
        Me.iMatricula.Dpi = 254.0!
        Me.iMatricula.EvenStyleName = "XrControlStyle1"
        Me.iMatricula.Name = "iMatricula"
        Me.iMatricula.OddStyleName = "XrControlStyle2"
        Me.iMatricula.Padding = New DevExpress.XtraPrinting.PaddingInfo(19, 4, 10, 0, 254.0!)
        Me.iMatricula.StylePriority.UseFont = False
        Me.iMatricula.StylePriority.UsePadding = False
        Me.iMatricula.StylePriority.UseTextAlignment = False
        Me.iMatricula.WordWrap = False
        '
        'iKmsIniciales
        '
        resources.ApplyResources(Me.iKmsIniciales, "iKmsIniciales")
        Me.iKmsIniciales.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KmsIniciales")})
        Me.iKmsIniciales.Dpi = 254.0!
        Me.iKmsIniciales.EvenStyleName = "XrControlStyle1"
        Me.iKmsIniciales.Name = "iKmsIniciales"
        Me.iKmsIniciales.OddStyleName = "XrControlStyle2"
        Me.iKmsIniciales.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 10, 0, 254.0!)
        Me.iKmsIniciales.StylePriority.UseFont = False
        Me.iKmsIniciales.StylePriority.UseForeColor = False
        Me.iKmsIniciales.StylePriority.UsePadding = False
        Me.iKmsIniciales.StylePriority.UseTextAlignment = False
        Me.iKmsIniciales.WordWrap = False
        '
        'iFechaFinal
        '
        resources.ApplyResources(Me.iFechaFinal, "iFechaFinal")
        Me.iFechaFinal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FechaFinal", "{0:dd/MM/yyyy}")})
        Me.iFechaFinal.Dpi = 254.0!
        Me.iFechaFinal.EvenStyleName = "XrControlStyle1"
        Me.iFechaFinal.Name = "iFechaFinal"
        Me.iFechaFinal.OddStyleName = "XrControlStyle2"
        Me.iFechaFinal.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 10, 0, 254.0!)
        Me.iFechaFinal.StylePriority.UseBorderColor = False
        Me.iFechaFinal.StylePriority.UseFont = False
        Me.iFechaFinal.StylePriority.UseForeColor = False
        Me.iFechaFinal.StylePriority.UsePadding = False
        Me.iFechaFinal.StylePriority.UseTextAlignment = False
        Me.iFechaFinal.WordWrap = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitol})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 82
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        '
        'XrPictureBox1
        '
        resources.ApplyResources(Me.XrPictureBox1, "XrPictureBox1")
        Me.XrPictureBox1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrPictureBox1.Dpi = 254.0!
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrPictureBox1.StylePriority.UseBorderColor = False
        Me.XrPictureBox1.StylePriority.UseBorders = False
        '
        'lblTitol
        '
        resources.ApplyResources(Me.lblTitol, "lblTitol")
        Me.lblTitol.BorderWidth = 0
        Me.lblTitol.Dpi = 254.0!
        Me.lblTitol.Name = "lblTitol"
        Me.lblTitol.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 4, 0, 0, 254.0!)
        Me.lblTitol.StylePriority.UseBackColor = False
        Me.lblTitol.StylePriority.UseBorderWidth = False
        Me.lblTitol.StylePriority.UseFont = False
        Me.lblTitol.StylePriority.UseForeColor = False
        Me.lblTitol.StylePriority.UsePadding = False
        Me.lblTitol.StylePriority.UseTextAlignment = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 76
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
        'FormattingRule1
        '
        Me.FormattingRule1.DataSource = Me.bindReport
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'bindReport
        '
        Me.bindReport.DataSource = GetType(ResumenInfraccionesPorConductor.IFlota)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.colMatricula, Me.colFechaInicial, Me.colKmsIniciales, Me.colKmsFinales, Me.colFechaFinal, Me.colTotalRecorrido, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Flota", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.Height = 132
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.BorderWidth = 0
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Flota", "Flota: {0}")})
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 4, 0, 0, 254.0!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        '
        'colMatricula
        '
        resources.ApplyResources(Me.colMatricula, "colMatricula")
        Me.colMatricula.Dpi = 254.0!
        Me.colMatricula.Name = "colMatricula"
        Me.colMatricula.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 4, 0, 0, 254.0!)
        Me.colMatricula.StylePriority.UseBackColor = False
        Me.colMatricula.StylePriority.UseFont = False
        Me.colMatricula.StylePriority.UsePadding = False
        Me.colMatricula.StylePriority.UseTextAlignment = False
        '
        'colFechaInicial
        '
        resources.ApplyResources(Me.colFechaInicial, "colFechaInicial")
        Me.colFechaInicial.Dpi = 254.0!
        Me.colFechaInicial.Name = "colFechaInicial"
        Me.colFechaInicial.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.colFechaInicial.StylePriority.UseBackColor = False
        Me.colFechaInicial.StylePriority.UseFont = False
        Me.colFechaInicial.StylePriority.UseTextAlignment = False
        '
        'colKmsIniciales
        '
        resources.ApplyResources(Me.colKmsIniciales, "colKmsIniciales")
        Me.colKmsIniciales.Dpi = 254.0!
        Me.colKmsIniciales.Name = "colKmsIniciales"
        Me.colKmsIniciales.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.colKmsIniciales.StylePriority.UseBackColor = False
        Me.colKmsIniciales.StylePriority.UseFont = False
        Me.colKmsIniciales.StylePriority.UseTextAlignment = False
        '
        'colKmsFinales
        '
        resources.ApplyResources(Me.colKmsFinales, "colKmsFinales")
        Me.colKmsFinales.Dpi = 254.0!
        Me.colKmsFinales.Name = "colKmsFinales"
        Me.colKmsFinales.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.colKmsFinales.StylePriority.UseBackColor = False
        Me.colKmsFinales.StylePriority.UseFont = False
        Me.colKmsFinales.StylePriority.UseTextAlignment = False
        '
        'colFechaFinal
        '
        resources.ApplyResources(Me.colFechaFinal, "colFechaFinal")
        Me.colFechaFinal.Dpi = 254.0!
        Me.colFechaFinal.Name = "colFechaFinal"
        Me.colFechaFinal.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.colFechaFinal.StylePriority.UseBackColor = False
        Me.colFechaFinal.StylePriority.UseFont = False
        Me.colFechaFinal.StylePriority.UseTextAlignment = False
        '
        'colTotalRecorrido
        '
        resources.ApplyResources(Me.colTotalRecorrido, "colTotalRecorrido")
        Me.colTotalRecorrido.Dpi = 254.0!
        Me.colTotalRecorrido.Name = "colTotalRecorrido"
        Me.colTotalRecorrido.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 20, 0, 0, 254.0!)
        Me.colTotalRecorrido.StylePriority.UseBackColor = False
        Me.colTotalRecorrido.StylePriority.UseFont = False
        Me.colTotalRecorrido.StylePriority.UsePadding = False
        Me.colTotalRecorrido.StylePriority.UseTextAlignment = False
        Me.colTotalRecorrido.WordWrap = False
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 4, 0, 0, 254.0!)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        '
        'XrLabel3
        '
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        '
        'XrLabel4
        '
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        '
        'XrLabel5
        '
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        '
        'XrLabel6
        '
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.BackColor = System.Drawing.Color.White
        Me.XrControlStyle1.Name = "XrControlStyle1"
        Me.XrControlStyle1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrControlStyle2
        '
        Me.XrControlStyle2.BackColor = System.Drawing.Color.AliceBlue
        Me.XrControlStyle2.Name = "XrControlStyle2"
        Me.XrControlStyle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.Height = 0
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        resources.ApplyResources(Me.GroupFooter1, "GroupFooter1")
        '
        'repKmsInicioFinPeriodo
        '
        resources.ApplyResources(Me, "$this")
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1})
        Me.DataSource = Me.bindReport
        Me.Dpi = 254.0!
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repKmsInicioFinPeriodo.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Pdf.DocumentOptions.Application")
        Me.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Pdf.DocumentOptions.Author")
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Pdf.DocumentOptions.Keywords")
        Me.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Pdf.DocumentOptions.Subject")
        Me.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Pdf.DocumentOptions.Title")
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repKmsInicioFinPeriodo.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repKmsInicioFinPeriodo.ExportOptions.Xlsx.SheetName")
        Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.FormattingRule1})
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 66, 61)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1, Me.XrControlStyle2})
        Me.Version = "9.2"
        CType(Me.bindReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents FormattingRule1 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colMatricula As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colFechaInicial As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colKmsIniciales As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colKmsFinales As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colFechaFinal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colTotalRecorrido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iTotalRecorrido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iKmsFinales As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrControlStyle2 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents pageFoot2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents pageFoot1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iFechaInicial As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iMatricula As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iKmsIniciales As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iFechaFinal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bindReport As System.Windows.Forms.BindingSource

End Class
