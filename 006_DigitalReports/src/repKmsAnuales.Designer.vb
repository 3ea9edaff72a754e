Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repKmsAnuales
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repKmsAnuales))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.imgIncoherent = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.iTotalRecorrido = New DevExpress.XtraReports.UI.XRLabel()
        Me.iFechaInicial = New DevExpress.XtraReports.UI.XRLabel()
        Me.iKmsIniciales = New DevExpress.XtraReports.UI.XRLabel()
        Me.iKmsFinales = New DevExpress.XtraReports.UI.XRLabel()
        Me.iFechaFinal = New DevExpress.XtraReports.UI.XRLabel()
        Me.iMatricula = New DevExpress.XtraReports.UI.XRLabel()
        Me.imgAllVeh = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitol = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPictureBox3 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.pageFoot2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.pageFoot1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.bindReport = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblAny = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFlota = New DevExpress.XtraReports.UI.XRLabel()
        Me.colMatricula = New DevExpress.XtraReports.UI.XRLabel()
        Me.colFechaInicial = New DevExpress.XtraReports.UI.XRLabel()
        Me.colKmsIniciales = New DevExpress.XtraReports.UI.XRLabel()
        Me.colKmsFinales = New DevExpress.XtraReports.UI.XRLabel()
        Me.colFechaFinal = New DevExpress.XtraReports.UI.XRLabel()
        Me.colTotalRecorrido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.XrControlStyle2 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        CType(Me.bindReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.imgIncoherent, Me.iTotalRecorrido, Me.iFechaInicial, Me.iKmsIniciales, Me.iKmsFinales, Me.iFechaFinal, Me.iMatricula, Me.imgAllVeh})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 58
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.StylePriority.UseBackColor = False
        Me.Detail.StylePriority.UseTextAlignment = False
        '
        'imgIncoherent
        '
        Me.imgIncoherent.Dpi = 254.0!
        Me.imgIncoherent.Image = CType(resources.GetObject("imgIncoherent.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.imgIncoherent, "imgIncoherent")
        Me.imgIncoherent.Name = "imgIncoherent"
        '
        'iTotalRecorrido
        '
        Me.iTotalRecorrido.Dpi = 254.0!
        resources.ApplyResources(Me.iTotalRecorrido, "iTotalRecorrido")
        Me.iTotalRecorrido.Name = "iTotalRecorrido"
        Me.iTotalRecorrido.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iTotalRecorrido.StylePriority.UseTextAlignment = False
        '
        'iFechaInicial
        '
        Me.iFechaInicial.Dpi = 254.0!
        resources.ApplyResources(Me.iFechaInicial, "iFechaInicial")
        Me.iFechaInicial.Name = "iFechaInicial"
        Me.iFechaInicial.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iFechaInicial.StylePriority.UseTextAlignment = False
        '
        'iKmsIniciales
        '
        Me.iKmsIniciales.Dpi = 254.0!
        resources.ApplyResources(Me.iKmsIniciales, "iKmsIniciales")
        Me.iKmsIniciales.Name = "iKmsIniciales"
        Me.iKmsIniciales.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iKmsIniciales.StylePriority.UseTextAlignment = False
        '
        'iKmsFinales
        '
        Me.iKmsFinales.Dpi = 254.0!
        resources.ApplyResources(Me.iKmsFinales, "iKmsFinales")
        Me.iKmsFinales.Name = "iKmsFinales"
        Me.iKmsFinales.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iKmsFinales.StylePriority.UseTextAlignment = False
        '
        'iFechaFinal
        '
        Me.iFechaFinal.Dpi = 254.0!
        resources.ApplyResources(Me.iFechaFinal, "iFechaFinal")
        Me.iFechaFinal.Name = "iFechaFinal"
        Me.iFechaFinal.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iFechaFinal.StylePriority.UseTextAlignment = False
        '
        'iMatricula
        '
        Me.iMatricula.Dpi = 254.0!
        resources.ApplyResources(Me.iMatricula, "iMatricula")
        Me.iMatricula.Name = "iMatricula"
        Me.iMatricula.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iMatricula.StylePriority.UseTextAlignment = False
        '
        'imgAllVeh
        '
        Me.imgAllVeh.Dpi = 254.0!
        Me.imgAllVeh.Image = CType(resources.GetObject("imgAllVeh.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.imgAllVeh, "imgAllVeh")
        Me.imgAllVeh.Name = "imgAllVeh"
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
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox3, Me.XrLabel7, Me.XrPictureBox2, Me.XrPanel3, Me.XrLabel1})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 148
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrPictureBox3
        '
        Me.XrPictureBox3.Dpi = 254.0!
        Me.XrPictureBox3.Image = CType(resources.GetObject("XrPictureBox3.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.XrPictureBox3, "XrPictureBox3")
        Me.XrPictureBox3.Name = "XrPictureBox3"
        '
        'XrLabel7
        '
        resources.ApplyResources(Me.XrLabel7, "XrLabel7")
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseFont = False
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Dpi = 254.0!
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.XrPictureBox2, "XrPictureBox2")
        Me.XrPictureBox2.Name = "XrPictureBox2"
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
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseFont = False
        '
        'FormattingRule1
        '
        Me.FormattingRule1.DataSource = Me.bindReport
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'bindReport
        '
        Me.bindReport.DataSource = GetType(DigitalReports.ResumenInfraccionesPorConductor.IFlota)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAny, Me.lblFlota, Me.colMatricula, Me.colFechaInicial, Me.colKmsIniciales, Me.colKmsFinales, Me.colFechaFinal, Me.colTotalRecorrido, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.Height = 133
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        '
        'lblAny
        '
        resources.ApplyResources(Me.lblAny, "lblAny")
        Me.lblAny.BorderWidth = 0
        Me.lblAny.Dpi = 254.0!
        Me.lblAny.Name = "lblAny"
        Me.lblAny.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 4, 0, 0, 254.0!)
        Me.lblAny.StylePriority.UseBackColor = False
        Me.lblAny.StylePriority.UseBorderWidth = False
        Me.lblAny.StylePriority.UseFont = False
        Me.lblAny.StylePriority.UseForeColor = False
        Me.lblAny.StylePriority.UsePadding = False
        Me.lblAny.StylePriority.UseTextAlignment = False
        '
        'lblFlota
        '
        resources.ApplyResources(Me.lblFlota, "lblFlota")
        Me.lblFlota.BorderWidth = 0
        Me.lblFlota.Dpi = 254.0!
        Me.lblFlota.Name = "lblFlota"
        Me.lblFlota.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 4, 0, 0, 254.0!)
        Me.lblFlota.StylePriority.UseBackColor = False
        Me.lblFlota.StylePriority.UseBorderWidth = False
        Me.lblFlota.StylePriority.UseFont = False
        Me.lblFlota.StylePriority.UseForeColor = False
        Me.lblFlota.StylePriority.UsePadding = False
        Me.lblFlota.StylePriority.UseTextAlignment = False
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
        'repKmsAnuales
        '
        resources.ApplyResources(Me, "$this")
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1})
        Me.DataSource = Me.bindReport
        Me.Dpi = 254.0!
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repKmsAnuales.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repKmsAnuales.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repKmsAnuales.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repKmsAnuales.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repKmsAnuales.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("repKmsAnuales.ExportOptions.Pdf.DocumentOptions.Application")
        Me.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("repKmsAnuales.ExportOptions.Pdf.DocumentOptions.Author")
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("repKmsAnuales.ExportOptions.Pdf.DocumentOptions.Keywords")
        Me.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("repKmsAnuales.ExportOptions.Pdf.DocumentOptions.Subject")
        Me.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("repKmsAnuales.ExportOptions.Pdf.DocumentOptions.Title")
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repKmsAnuales.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repKmsAnuales.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repKmsAnuales.ExportOptions.Xlsx.SheetName")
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
    Friend WithEvents lblFlota As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colMatricula As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colFechaInicial As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colKmsIniciales As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colKmsFinales As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colFechaFinal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colTotalRecorrido As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents bindReport As System.Windows.Forms.BindingSource
    Friend WithEvents lblAny As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iMatricula As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iFechaInicial As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iKmsIniciales As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iKmsFinales As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iFechaFinal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents imgAllVeh As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents iTotalRecorrido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents imgIncoherent As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox3 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
End Class
