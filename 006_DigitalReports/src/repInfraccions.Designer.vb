<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repInfraccions
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de informes
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador requiere el siguiente método
    'Se puede modificar usando el Diseñador de informes.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repInfraccions))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblDetalle = New DevExpress.XtraReports.UI.XRLabel()
        Me.xDLin1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xDLin2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xDLin3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xDescripcio = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.xSancion = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel6 = New DevExpress.XtraReports.UI.XRPanel()
        Me.xDataIni = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDataIni = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbDataFi = New DevExpress.XtraReports.UI.XRLabel()
        Me.xDataFi = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel()
        Me.xRegulacion = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xNivell = New DevExpress.XtraReports.UI.XRLabel()
        Me.xInfraccio = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPanel5 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblCountryXof = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblConductor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCardNumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupConductor = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupFlota = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblFlotaGrup = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDetalle, Me.xDLin1, Me.xDLin2, Me.xDLin3, Me.XrLabel20, Me.xDescripcio, Me.XrPanel3, Me.XrPanel6, Me.XrPanel4})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 389
        Me.Detail.Name = "Detail"
        '
        'lblDetalle
        '
        Me.lblDetalle.Dpi = 254.0!
        resources.ApplyResources(Me.lblDetalle, "lblDetalle")
        Me.lblDetalle.Name = "lblDetalle"
        Me.lblDetalle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDetalle.ParentStyleUsing.UseFont = False
        Me.lblDetalle.ParentStyleUsing.UseForeColor = False
        '
        'xDLin1
        '
        Me.xDLin1.Dpi = 254.0!
        resources.ApplyResources(Me.xDLin1, "xDLin1")
        Me.xDLin1.Name = "xDLin1"
        Me.xDLin1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xDLin1.ParentStyleUsing.UseFont = False
        Me.xDLin1.ParentStyleUsing.UseForeColor = False
        Me.xDLin1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xDLin2
        '
        Me.xDLin2.CanShrink = True
        Me.xDLin2.Dpi = 254.0!
        resources.ApplyResources(Me.xDLin2, "xDLin2")
        Me.xDLin2.Name = "xDLin2"
        Me.xDLin2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xDLin2.ParentStyleUsing.UseFont = False
        Me.xDLin2.ParentStyleUsing.UseForeColor = False
        Me.xDLin2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xDLin3
        '
        Me.xDLin3.CanShrink = True
        Me.xDLin3.Dpi = 254.0!
        resources.ApplyResources(Me.xDLin3, "xDLin3")
        Me.xDLin3.Name = "xDLin3"
        Me.xDLin3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xDLin3.ParentStyleUsing.UseFont = False
        Me.xDLin3.ParentStyleUsing.UseForeColor = False
        Me.xDLin3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel20
        '
        Me.XrLabel20.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel20, "XrLabel20")
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel20.ParentStyleUsing.UseFont = False
        Me.XrLabel20.ParentStyleUsing.UseForeColor = False
        '
        'xDescripcio
        '
        Me.xDescripcio.Dpi = 254.0!
        resources.ApplyResources(Me.xDescripcio, "xDescripcio")
        Me.xDescripcio.Name = "xDescripcio"
        Me.xDescripcio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xDescripcio.ParentStyleUsing.UseFont = False
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xSancion, Me.XrLabel1})
        Me.XrPanel3.Dpi = 254.0!
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.ParentStyleUsing.UseBackColor = False
        Me.XrPanel3.ParentStyleUsing.UseBorderColor = False
        Me.XrPanel3.ParentStyleUsing.UseBorders = False
        '
        'xSancion
        '
        Me.xSancion.Dpi = 254.0!
        resources.ApplyResources(Me.xSancion, "xSancion")
        Me.xSancion.Name = "xSancion"
        Me.xSancion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xSancion.ParentStyleUsing.UseFont = False
        Me.xSancion.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.ParentStyleUsing.UseFont = False
        Me.XrLabel1.ParentStyleUsing.UseForeColor = False
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPanel6
        '
        resources.ApplyResources(Me.XrPanel6, "XrPanel6")
        Me.XrPanel6.CanGrow = False
        Me.XrPanel6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xDataIni, Me.lblDataIni, Me.lbDataFi, Me.xDataFi})
        Me.XrPanel6.Dpi = 254.0!
        Me.XrPanel6.Name = "XrPanel6"
        Me.XrPanel6.ParentStyleUsing.UseBackColor = False
        '
        'xDataIni
        '
        Me.xDataIni.Dpi = 254.0!
        resources.ApplyResources(Me.xDataIni, "xDataIni")
        Me.xDataIni.Name = "xDataIni"
        Me.xDataIni.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xDataIni.ParentStyleUsing.UseFont = False
        '
        'lblDataIni
        '
        Me.lblDataIni.Dpi = 254.0!
        resources.ApplyResources(Me.lblDataIni, "lblDataIni")
        Me.lblDataIni.Name = "lblDataIni"
        Me.lblDataIni.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDataIni.ParentStyleUsing.UseFont = False
        Me.lblDataIni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lbDataFi
        '
        Me.lbDataFi.Dpi = 254.0!
        resources.ApplyResources(Me.lbDataFi, "lbDataFi")
        Me.lbDataFi.Name = "lbDataFi"
        Me.lbDataFi.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lbDataFi.ParentStyleUsing.UseFont = False
        Me.lbDataFi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xDataFi
        '
        Me.xDataFi.Dpi = 254.0!
        resources.ApplyResources(Me.xDataFi, "xDataFi")
        Me.xDataFi.Name = "xDataFi"
        Me.xDataFi.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xDataFi.ParentStyleUsing.UseFont = False
        '
        'XrPanel4
        '
        resources.ApplyResources(Me.XrPanel4, "XrPanel4")
        Me.XrPanel4.CanGrow = False
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xRegulacion, Me.XrLabel21, Me.XrLabel16, Me.xNivell, Me.xInfraccio})
        Me.XrPanel4.Dpi = 254.0!
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.ParentStyleUsing.UseBackColor = False
        '
        'xRegulacion
        '
        Me.xRegulacion.Dpi = 254.0!
        resources.ApplyResources(Me.xRegulacion, "xRegulacion")
        Me.xRegulacion.Name = "xRegulacion"
        Me.xRegulacion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xRegulacion.ParentStyleUsing.UseFont = False
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel21, "XrLabel21")
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel21.ParentStyleUsing.UseFont = False
        Me.XrLabel21.ParentStyleUsing.UseForeColor = False
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel16, "XrLabel16")
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.ParentStyleUsing.UseFont = False
        Me.XrLabel16.ParentStyleUsing.UseForeColor = False
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xNivell
        '
        Me.xNivell.Dpi = 254.0!
        resources.ApplyResources(Me.xNivell, "xNivell")
        Me.xNivell.Name = "xNivell"
        Me.xNivell.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xNivell.ParentStyleUsing.UseFont = False
        Me.xNivell.ParentStyleUsing.UseForeColor = False
        '
        'xInfraccio
        '
        Me.xInfraccio.Dpi = 254.0!
        resources.ApplyResources(Me.xInfraccio, "xInfraccio")
        Me.xInfraccio.Name = "xInfraccio"
        Me.xInfraccio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xInfraccio.ParentStyleUsing.UseFont = False
        Me.xInfraccio.ParentStyleUsing.UseForeColor = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel5})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 82
        Me.PageHeader.Name = "PageHeader"
        '
        'XrPanel5
        '
        resources.ApplyResources(Me.XrPanel5, "XrPanel5")
        Me.XrPanel5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox2, Me.lblTitulo})
        Me.XrPanel5.Dpi = 254.0!
        Me.XrPanel5.Name = "XrPanel5"
        Me.XrPanel5.ParentStyleUsing.UseBackColor = False
        Me.XrPanel5.ParentStyleUsing.UseFont = False
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Dpi = 254.0!
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.XrPictureBox2, "XrPictureBox2")
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254.0!
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.ParentStyleUsing.UseFont = False
        Me.lblTitulo.ParentStyleUsing.UseForeColor = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel2})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 64
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel2.Dpi = 254.0!
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.ParentStyleUsing.UseBackColor = False
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.ParentStyleUsing.UseFont = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo2, "XrPageInfo2")
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.ParentStyleUsing.UseFont = False
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCountryXof, Me.lblConductor, Me.XrLabel25, Me.XrLabel24, Me.lblCardNumber, Me.XrLabel23})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.ParentStyleUsing.UseBackColor = False
        '
        'lblCountryXof
        '
        Me.lblCountryXof.Dpi = 254.0!
        resources.ApplyResources(Me.lblCountryXof, "lblCountryXof")
        Me.lblCountryXof.Name = "lblCountryXof"
        Me.lblCountryXof.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCountryXof.ParentStyleUsing.UseBackColor = False
        Me.lblCountryXof.ParentStyleUsing.UseFont = False
        Me.lblCountryXof.ParentStyleUsing.UseForeColor = False
        '
        'lblConductor
        '
        Me.lblConductor.Dpi = 254.0!
        resources.ApplyResources(Me.lblConductor, "lblConductor")
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblConductor.ParentStyleUsing.UseBackColor = False
        Me.lblConductor.ParentStyleUsing.UseFont = False
        Me.lblConductor.ParentStyleUsing.UseForeColor = False
        '
        'XrLabel25
        '
        Me.XrLabel25.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel25, "XrLabel25")
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel25.ParentStyleUsing.UseFont = False
        Me.XrLabel25.ParentStyleUsing.UseForeColor = False
        '
        'XrLabel24
        '
        Me.XrLabel24.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel24, "XrLabel24")
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.ParentStyleUsing.UseFont = False
        Me.XrLabel24.ParentStyleUsing.UseForeColor = False
        '
        'lblCardNumber
        '
        Me.lblCardNumber.Dpi = 254.0!
        resources.ApplyResources(Me.lblCardNumber, "lblCardNumber")
        Me.lblCardNumber.Name = "lblCardNumber"
        Me.lblCardNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCardNumber.ParentStyleUsing.UseBackColor = False
        Me.lblCardNumber.ParentStyleUsing.UseFont = False
        Me.lblCardNumber.ParentStyleUsing.UseForeColor = False
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel23, "XrLabel23")
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel23.ParentStyleUsing.UseFont = False
        Me.XrLabel23.ParentStyleUsing.UseForeColor = False
        '
        'GroupConductor
        '
        Me.GroupConductor.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.GroupConductor.Dpi = 254.0!
        Me.GroupConductor.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("LargeName", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupConductor.Height = 106
        Me.GroupConductor.Name = "GroupConductor"
        Me.GroupConductor.RepeatEveryPage = True
        '
        'GroupFlota
        '
        Me.GroupFlota.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFlotaGrup, Me.XrLabel2})
        Me.GroupFlota.Dpi = 254.0!
        Me.GroupFlota.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Flota", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupFlota.Height = 66
        Me.GroupFlota.Level = 1
        Me.GroupFlota.Name = "GroupFlota"
        '
        'lblFlotaGrup
        '
        Me.lblFlotaGrup.Dpi = 254.0!
        resources.ApplyResources(Me.lblFlotaGrup, "lblFlotaGrup")
        Me.lblFlotaGrup.Name = "lblFlotaGrup"
        Me.lblFlotaGrup.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFlotaGrup.ParentStyleUsing.UseBackColor = False
        Me.lblFlotaGrup.ParentStyleUsing.UseBorderColor = False
        Me.lblFlotaGrup.ParentStyleUsing.UseFont = False
        Me.lblFlotaGrup.ParentStyleUsing.UseForeColor = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.ParentStyleUsing.UseFont = False
        Me.XrLabel2.ParentStyleUsing.UseForeColor = False
        '
        'repInfraccions
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupConductor, Me.GroupFlota})
        Me.Dpi = 254.0!
        resources.ApplyResources(Me, "$this")
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 99, 99)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Public WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Public WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Public WithEvents xDataIni As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents lblConductor As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblCountryXof As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xNivell As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xSancion As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xDataFi As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblDataIni As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xDLin2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xDLin1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xDLin3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel4 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents xInfraccio As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel6 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents xRegulacion As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblFlotaGrup As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xDescripcio As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents lblDetalle As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupFlota As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Public WithEvents lblCardNumber As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupConductor As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents lbDataFi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPanel5 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
End Class
