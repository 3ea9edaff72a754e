<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repKmsPerVehicle
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Requerido por el Diseñador de DevExpress
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de DevExpress necesita el siguiente método
    'Se puede modificar usando el Diseñador de DevExpress. No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTA: el Diseñador de DevExpress necesita el siguiente método
    'Se puede modificar usando el Diseñador de DevExpress. No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repKmsPerVehicle))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblKmsCodriver = New DevExpress.XtraReports.UI.XRLabel()
        Me.xEKms = New DevExpress.XtraReports.UI.XRLabel()
        Me.xENation = New DevExpress.XtraReports.UI.XRLabel()
        Me.xBKms = New DevExpress.XtraReports.UI.XRLabel()
        Me.xBNation = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKmsDriver = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDia = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblConductor = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.GroupMatricula = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFlota = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMatricula = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrPanel5 = New DevExpress.XtraReports.UI.XRPanel()
        Me.TotalKmsCodriver = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TotalKms = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel6 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblYear = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSetmana = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSetmana = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDay = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMonth = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrPanel7 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.VEHKms = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFlota = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFlotaGrup = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblKmsCodriver, Me.xEKms, Me.xENation, Me.xBKms, Me.xBNation, Me.lblKmsDriver, Me.lblDia, Me.lblConductor})
        Me.Detail.Dpi = 254.0!
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Height = 45
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("BeginDate", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'lblKmsCodriver
        '
        Me.lblKmsCodriver.CanGrow = False
        Me.lblKmsCodriver.Dpi = 254.0!
        resources.ApplyResources(Me.lblKmsCodriver, "lblKmsCodriver")
        Me.lblKmsCodriver.Name = "lblKmsCodriver"
        Me.lblKmsCodriver.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'xEKms
        '
        Me.xEKms.CanGrow = False
        Me.xEKms.Dpi = 254.0!
        resources.ApplyResources(Me.xEKms, "xEKms")
        Me.xEKms.Name = "xEKms"
        Me.xEKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'xENation
        '
        Me.xENation.CanGrow = False
        Me.xENation.Dpi = 254.0!
        resources.ApplyResources(Me.xENation, "xENation")
        Me.xENation.Name = "xENation"
        Me.xENation.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'xBKms
        '
        Me.xBKms.CanGrow = False
        Me.xBKms.Dpi = 254.0!
        resources.ApplyResources(Me.xBKms, "xBKms")
        Me.xBKms.Name = "xBKms"
        Me.xBKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'xBNation
        '
        Me.xBNation.CanGrow = False
        Me.xBNation.Dpi = 254.0!
        resources.ApplyResources(Me.xBNation, "xBNation")
        Me.xBNation.Name = "xBNation"
        Me.xBNation.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblKmsDriver
        '
        Me.lblKmsDriver.CanGrow = False
        Me.lblKmsDriver.Dpi = 254.0!
        resources.ApplyResources(Me.lblKmsDriver, "lblKmsDriver")
        Me.lblKmsDriver.Name = "lblKmsDriver"
        Me.lblKmsDriver.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblDia
        '
        Me.lblDia.CanGrow = False
        Me.lblDia.Dpi = 254.0!
        resources.ApplyResources(Me.lblDia, "lblDia")
        Me.lblDia.Name = "lblDia"
        Me.lblDia.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblConductor
        '
        Me.lblConductor.CanGrow = False
        Me.lblConductor.Dpi = 254.0!
        resources.ApplyResources(Me.lblConductor, "lblConductor")
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 77
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox2, Me.lblTitulo})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Dpi = 254.0!
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.XrPictureBox2, "XrPictureBox2")
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254.0!
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 58
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel3.Dpi = 254.0!
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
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
        'GroupMatricula
        '
        Me.GroupMatricula.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel2})
        Me.GroupMatricula.Dpi = 254.0!
        Me.GroupMatricula.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Matricula", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupMatricula.Height = 98
        Me.GroupMatricula.Level = 1
        Me.GroupMatricula.Name = "GroupMatricula"
        Me.GroupMatricula.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.GroupMatricula, "GroupMatricula")
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel24, Me.lblFlota, Me.XrLabel23, Me.lblMatricula})
        Me.XrPanel2.Dpi = 254.0!
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel24
        '
        Me.XrLabel24.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel24, "XrLabel24")
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblFlota
        '
        resources.ApplyResources(Me.lblFlota, "lblFlota")
        Me.lblFlota.Dpi = 254.0!
        Me.lblFlota.Name = "lblFlota"
        Me.lblFlota.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel23, "XrLabel23")
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblMatricula
        '
        resources.ApplyResources(Me.lblMatricula, "lblMatricula")
        Me.lblMatricula.Dpi = 254.0!
        Me.lblMatricula.Name = "lblMatricula"
        Me.lblMatricula.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel5})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.Height = 61
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.GroupFooter1, "GroupFooter1")
        '
        'XrPanel5
        '
        resources.ApplyResources(Me.XrPanel5, "XrPanel5")
        Me.XrPanel5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TotalKmsCodriver, Me.xrLabel7, Me.TotalKms})
        Me.XrPanel5.Dpi = 254.0!
        Me.XrPanel5.Name = "XrPanel5"
        Me.XrPanel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'TotalKmsCodriver
        '
        Me.TotalKmsCodriver.Dpi = 254.0!
        resources.ApplyResources(Me.TotalKmsCodriver, "TotalKmsCodriver")
        Me.TotalKmsCodriver.Name = "TotalKmsCodriver"
        Me.TotalKmsCodriver.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalKmsCodriver.Summary = XrSummary1
        '
        'xrLabel7
        '
        resources.ApplyResources(Me.xrLabel7, "xrLabel7")
        Me.xrLabel7.Dpi = 254.0!
        Me.xrLabel7.Name = "xrLabel7"
        Me.xrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'TotalKms
        '
        Me.TotalKms.Dpi = 254.0!
        resources.ApplyResources(Me.TotalKms, "TotalKms")
        Me.TotalKms.Name = "TotalKms"
        Me.TotalKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalKms.Summary = XrSummary2
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel4, Me.XrPanel6})
        Me.GroupHeader.Dpi = 254.0!
        Me.GroupHeader.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeader.Height = 104
        Me.GroupHeader.Name = "GroupHeader"
        Me.GroupHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupHeader.RepeatEveryPage = True
        resources.ApplyResources(Me.GroupHeader, "GroupHeader")
        '
        'XrPanel4
        '
        resources.ApplyResources(Me.XrPanel4, "XrPanel4")
        Me.XrPanel4.CanGrow = False
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrLabel16, Me.XrLabel6, Me.XrLabel21, Me.XrLabel22, Me.XrLabel13, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4})
        Me.XrPanel4.Dpi = 254.0!
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel16, "XrLabel16")
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel21, "XrLabel21")
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel22, "XrLabel22")
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel13
        '
        Me.XrLabel13.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel13, "XrLabel13")
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrPanel6
        '
        resources.ApplyResources(Me.XrPanel6, "XrPanel6")
        Me.XrPanel6.CanGrow = False
        Me.XrPanel6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblYear, Me.lblSetmana, Me.txtSetmana, Me.lblDay, Me.lblMonth})
        Me.XrPanel6.Dpi = 254.0!
        Me.XrPanel6.Name = "XrPanel6"
        Me.XrPanel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'lblYear
        '
        Me.lblYear.Dpi = 254.0!
        resources.ApplyResources(Me.lblYear, "lblYear")
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblSetmana
        '
        Me.lblSetmana.Dpi = 254.0!
        resources.ApplyResources(Me.lblSetmana, "lblSetmana")
        Me.lblSetmana.Name = "lblSetmana"
        Me.lblSetmana.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'txtSetmana
        '
        Me.txtSetmana.Dpi = 254.0!
        resources.ApplyResources(Me.txtSetmana, "txtSetmana")
        Me.txtSetmana.Name = "txtSetmana"
        Me.txtSetmana.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblDay
        '
        Me.lblDay.Dpi = 254.0!
        resources.ApplyResources(Me.lblDay, "lblDay")
        Me.lblDay.Name = "lblDay"
        Me.lblDay.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblMonth
        '
        Me.lblMonth.Dpi = 254.0!
        resources.ApplyResources(Me.lblMonth, "lblMonth")
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel7})
        Me.GroupFooter2.Dpi = 254.0!
        Me.GroupFooter2.Height = 69
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.GroupFooter2, "GroupFooter2")
        '
        'XrPanel7
        '
        resources.ApplyResources(Me.XrPanel7, "XrPanel7")
        Me.XrPanel7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14, Me.VEHKms})
        Me.XrPanel7.Dpi = 254.0!
        Me.XrPanel7.Name = "XrPanel7"
        Me.XrPanel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel14
        '
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'VEHKms
        '
        Me.VEHKms.Dpi = 254.0!
        resources.ApplyResources(Me.VEHKms, "VEHKms")
        Me.VEHKms.Name = "VEHKms"
        Me.VEHKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.VEHKms.Summary = XrSummary3
        '
        'GroupFlota
        '
        Me.GroupFlota.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel15, Me.lblFlotaGrup})
        Me.GroupFlota.Dpi = 254.0!
        Me.GroupFlota.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Flota", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupFlota.Height = 66
        Me.GroupFlota.Level = 2
        Me.GroupFlota.Name = "GroupFlota"
        Me.GroupFlota.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.GroupFlota, "GroupFlota")
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel15, "XrLabel15")
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblFlotaGrup
        '
        resources.ApplyResources(Me.lblFlotaGrup, "lblFlotaGrup")
        Me.lblFlotaGrup.Dpi = 254.0!
        Me.lblFlotaGrup.Name = "lblFlotaGrup"
        Me.lblFlotaGrup.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'repKmsPerVehicle
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupMatricula, Me.GroupFooter1, Me.GroupHeader, Me.GroupFooter2, Me.GroupFlota})
        Me.Dpi = 254.0!
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "9.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Public WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Public WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Public WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Public WithEvents GroupMatricula As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Private WithEvents xrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblKmsDriver As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblDia As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblConductor As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xEKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xENation As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xBKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xBNation As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblFlota As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblMatricula As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupHeader As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents XrPanel6 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents txtSetmana As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblSetmana As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblMonth As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblDay As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel5 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents TotalKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel4 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents XrPanel7 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents VEHKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupFlota As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents lblFlotaGrup As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblKmsCodriver As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalKmsCodriver As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblYear As DevExpress.XtraReports.UI.XRLabel
End Class
