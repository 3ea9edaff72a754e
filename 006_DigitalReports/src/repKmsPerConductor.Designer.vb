<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repKmsPerConductor
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Component Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Form Component Designer
    'NO modificar amb l'Editor de Codi
    'No Eliminar, mourer o Realitzar canvis
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repKmsPerConductor))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblKmsCodriver = New DevExpress.XtraReports.UI.XRLabel
        Me.xEKms = New DevExpress.XtraReports.UI.XRLabel
        Me.xENation = New DevExpress.XtraReports.UI.XRLabel
        Me.xBKms = New DevExpress.XtraReports.UI.XRLabel
        Me.xBNation = New DevExpress.XtraReports.UI.XRLabel
        Me.lblKmsDriver = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDia = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMatricula = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.GroupHeader = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel6 = New DevExpress.XtraReports.UI.XRPanel
        Me.lblSetmana = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSetmana = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDay = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMonth = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupConductor = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel
        Me.lblFlota = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblConductor = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFlota = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFlotaGrup = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrPanel5 = New DevExpress.XtraReports.UI.XRPanel
        Me.TotalKmsCodriver = New DevExpress.XtraReports.UI.XRLabel
        Me.xrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.TotalKms = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrPanel7 = New DevExpress.XtraReports.UI.XRPanel
        Me.XOFKmsCodriver = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XOFKms = New DevExpress.XtraReports.UI.XRLabel
        Me.lblYear = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblKmsCodriver, Me.xEKms, Me.xENation, Me.xBKms, Me.xBNation, Me.lblKmsDriver, Me.lblDia, Me.lblMatricula})
        Me.Detail.Dpi = 254
        Me.Detail.Height = 42
        Me.Detail.Name = "Detail"
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("BeginDate", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'lblKmsCodriver
        '
        Me.lblKmsCodriver.CanGrow = False
        Me.lblKmsCodriver.Dpi = 254
        resources.ApplyResources(Me.lblKmsCodriver, "lblKmsCodriver")
        Me.lblKmsCodriver.Name = "lblKmsCodriver"
        Me.lblKmsCodriver.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblKmsCodriver.ParentStyleUsing.UseFont = False
        Me.lblKmsCodriver.ParentStyleUsing.UseForeColor = False
        Me.lblKmsCodriver.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xEKms
        '
        Me.xEKms.CanGrow = False
        Me.xEKms.Dpi = 254
        resources.ApplyResources(Me.xEKms, "xEKms")
        Me.xEKms.Name = "xEKms"
        Me.xEKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xEKms.ParentStyleUsing.UseFont = False
        Me.xEKms.ParentStyleUsing.UseForeColor = False
        Me.xEKms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xENation
        '
        Me.xENation.CanGrow = False
        Me.xENation.Dpi = 254
        resources.ApplyResources(Me.xENation, "xENation")
        Me.xENation.Name = "xENation"
        Me.xENation.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xENation.ParentStyleUsing.UseFont = False
        Me.xENation.ParentStyleUsing.UseForeColor = False
        '
        'xBKms
        '
        Me.xBKms.CanGrow = False
        Me.xBKms.Dpi = 254
        resources.ApplyResources(Me.xBKms, "xBKms")
        Me.xBKms.Name = "xBKms"
        Me.xBKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xBKms.ParentStyleUsing.UseFont = False
        Me.xBKms.ParentStyleUsing.UseForeColor = False
        Me.xBKms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xBNation
        '
        Me.xBNation.CanGrow = False
        Me.xBNation.Dpi = 254
        resources.ApplyResources(Me.xBNation, "xBNation")
        Me.xBNation.Name = "xBNation"
        Me.xBNation.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xBNation.ParentStyleUsing.UseFont = False
        Me.xBNation.ParentStyleUsing.UseForeColor = False
        '
        'lblKmsDriver
        '
        Me.lblKmsDriver.CanGrow = False
        Me.lblKmsDriver.Dpi = 254
        resources.ApplyResources(Me.lblKmsDriver, "lblKmsDriver")
        Me.lblKmsDriver.Name = "lblKmsDriver"
        Me.lblKmsDriver.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblKmsDriver.ParentStyleUsing.UseFont = False
        Me.lblKmsDriver.ParentStyleUsing.UseForeColor = False
        Me.lblKmsDriver.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDia
        '
        Me.lblDia.CanGrow = False
        Me.lblDia.Dpi = 254
        resources.ApplyResources(Me.lblDia, "lblDia")
        Me.lblDia.Name = "lblDia"
        Me.lblDia.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDia.ParentStyleUsing.UseFont = False
        Me.lblDia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMatricula
        '
        Me.lblMatricula.CanGrow = False
        Me.lblMatricula.Dpi = 254
        resources.ApplyResources(Me.lblMatricula, "lblMatricula")
        Me.lblMatricula.Name = "lblMatricula"
        Me.lblMatricula.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMatricula.ParentStyleUsing.UseFont = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.PageHeader.Dpi = 254
        Me.PageHeader.Height = 82
        Me.PageHeader.Name = "PageHeader"
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox2, Me.lblTitulo})
        Me.XrPanel1.Dpi = 254
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.ParentStyleUsing.UseBackColor = False
        Me.XrPanel1.ParentStyleUsing.UseFont = False
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Dpi = 254
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.XrPictureBox2, "XrPictureBox2")
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.ParentStyleUsing.UseFont = False
        Me.lblTitulo.ParentStyleUsing.UseForeColor = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3})
        Me.PageFooter.Dpi = 254
        Me.PageFooter.Height = 58
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel3.Dpi = 254
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.ParentStyleUsing.UseBackColor = False
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.ParentStyleUsing.UseFont = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254
        resources.ApplyResources(Me.XrPageInfo2, "XrPageInfo2")
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.ParentStyleUsing.UseFont = False
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel4, Me.XrPanel6})
        Me.GroupHeader.Dpi = 254
        Me.GroupHeader.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Conductor", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader.Height = 98
        Me.GroupHeader.Name = "GroupHeader"
        '
        'XrPanel4
        '
        resources.ApplyResources(Me.XrPanel4, "XrPanel4")
        Me.XrPanel4.CanGrow = False
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrLabel1, Me.XrLabel21, Me.XrLabel22, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16, Me.XrLabel17, Me.XrLabel18})
        Me.XrPanel4.Dpi = 254
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.ParentStyleUsing.UseBackColor = False
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.ParentStyleUsing.UseFont = False
        Me.XrLabel5.ParentStyleUsing.UseForeColor = False
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.ParentStyleUsing.UseFont = False
        Me.XrLabel1.ParentStyleUsing.UseForeColor = False
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 254
        resources.ApplyResources(Me.XrLabel21, "XrLabel21")
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel21.ParentStyleUsing.UseFont = False
        Me.XrLabel21.ParentStyleUsing.UseForeColor = False
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 254
        resources.ApplyResources(Me.XrLabel22, "XrLabel22")
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel22.ParentStyleUsing.UseFont = False
        Me.XrLabel22.ParentStyleUsing.UseForeColor = False
        '
        'XrLabel14
        '
        Me.XrLabel14.Dpi = 254
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.ParentStyleUsing.UseFont = False
        Me.XrLabel14.ParentStyleUsing.UseForeColor = False
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254
        resources.ApplyResources(Me.XrLabel15, "XrLabel15")
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.ParentStyleUsing.UseFont = False
        Me.XrLabel15.ParentStyleUsing.UseForeColor = False
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254
        resources.ApplyResources(Me.XrLabel16, "XrLabel16")
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.ParentStyleUsing.UseFont = False
        Me.XrLabel16.ParentStyleUsing.UseForeColor = False
        '
        'XrLabel17
        '
        Me.XrLabel17.Dpi = 254
        resources.ApplyResources(Me.XrLabel17, "XrLabel17")
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.ParentStyleUsing.UseFont = False
        Me.XrLabel17.ParentStyleUsing.UseForeColor = False
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 254
        resources.ApplyResources(Me.XrLabel18, "XrLabel18")
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel18.ParentStyleUsing.UseFont = False
        Me.XrLabel18.ParentStyleUsing.UseForeColor = False
        '
        'XrPanel6
        '
        resources.ApplyResources(Me.XrPanel6, "XrPanel6")
        Me.XrPanel6.CanGrow = False
        Me.XrPanel6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblYear, Me.lblSetmana, Me.txtSetmana, Me.lblMonth, Me.lblDay})
        Me.XrPanel6.Dpi = 254
        Me.XrPanel6.Name = "XrPanel6"
        Me.XrPanel6.ParentStyleUsing.UseBackColor = False
        Me.XrPanel6.ParentStyleUsing.UseBorderColor = False
        '
        'lblSetmana
        '
        Me.lblSetmana.Dpi = 254
        resources.ApplyResources(Me.lblSetmana, "lblSetmana")
        Me.lblSetmana.Name = "lblSetmana"
        Me.lblSetmana.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSetmana.ParentStyleUsing.UseFont = False
        Me.lblSetmana.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtSetmana
        '
        Me.txtSetmana.Dpi = 254
        resources.ApplyResources(Me.txtSetmana, "txtSetmana")
        Me.txtSetmana.Name = "txtSetmana"
        Me.txtSetmana.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtSetmana.ParentStyleUsing.UseFont = False
        Me.txtSetmana.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDay
        '
        Me.lblDay.Dpi = 254
        resources.ApplyResources(Me.lblDay, "lblDay")
        Me.lblDay.Name = "lblDay"
        Me.lblDay.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDay.ParentStyleUsing.UseFont = False
        Me.lblDay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblMonth
        '
        Me.lblMonth.Dpi = 254
        resources.ApplyResources(Me.lblMonth, "lblMonth")
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMonth.ParentStyleUsing.UseFont = False
        Me.lblMonth.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupConductor
        '
        Me.GroupConductor.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel2})
        Me.GroupConductor.Dpi = 254
        Me.GroupConductor.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Conductor", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupConductor.Height = 93
        Me.GroupConductor.Level = 1
        Me.GroupConductor.Name = "GroupConductor"
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFlota, Me.XrLabel24, Me.XrLabel23, Me.lblConductor})
        Me.XrPanel2.Dpi = 254
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.ParentStyleUsing.UseBackColor = False
        '
        'lblFlota
        '
        Me.lblFlota.CanGrow = False
        Me.lblFlota.Dpi = 254
        resources.ApplyResources(Me.lblFlota, "lblFlota")
        Me.lblFlota.Name = "lblFlota"
        Me.lblFlota.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFlota.ParentStyleUsing.UseBackColor = False
        Me.lblFlota.ParentStyleUsing.UseFont = False
        Me.lblFlota.ParentStyleUsing.UseForeColor = False
        '
        'XrLabel24
        '
        Me.XrLabel24.Dpi = 254
        resources.ApplyResources(Me.XrLabel24, "XrLabel24")
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.ParentStyleUsing.UseFont = False
        Me.XrLabel24.ParentStyleUsing.UseForeColor = False
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 254
        resources.ApplyResources(Me.XrLabel23, "XrLabel23")
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel23.ParentStyleUsing.UseFont = False
        Me.XrLabel23.ParentStyleUsing.UseForeColor = False
        '
        'lblConductor
        '
        Me.lblConductor.Dpi = 254
        resources.ApplyResources(Me.lblConductor, "lblConductor")
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblConductor.ParentStyleUsing.UseBackColor = False
        Me.lblConductor.ParentStyleUsing.UseFont = False
        Me.lblConductor.ParentStyleUsing.UseForeColor = False
        '
        'GroupFlota
        '
        Me.GroupFlota.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.lblFlotaGrup})
        Me.GroupFlota.Dpi = 254
        Me.GroupFlota.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Flota", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupFlota.Height = 71
        Me.GroupFlota.Level = 2
        Me.GroupFlota.Name = "GroupFlota"
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.ParentStyleUsing.UseFont = False
        Me.XrLabel2.ParentStyleUsing.UseForeColor = False
        '
        'lblFlotaGrup
        '
        Me.lblFlotaGrup.Dpi = 254
        resources.ApplyResources(Me.lblFlotaGrup, "lblFlotaGrup")
        Me.lblFlotaGrup.Name = "lblFlotaGrup"
        Me.lblFlotaGrup.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFlotaGrup.ParentStyleUsing.UseBackColor = False
        Me.lblFlotaGrup.ParentStyleUsing.UseBorderColor = False
        Me.lblFlotaGrup.ParentStyleUsing.UseFont = False
        Me.lblFlotaGrup.ParentStyleUsing.UseForeColor = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel5})
        Me.GroupFooter1.Dpi = 254
        Me.GroupFooter1.Height = 66
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrPanel5
        '
        resources.ApplyResources(Me.XrPanel5, "XrPanel5")
        Me.XrPanel5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TotalKmsCodriver, Me.xrLabel7, Me.TotalKms})
        Me.XrPanel5.Dpi = 254
        Me.XrPanel5.Name = "XrPanel5"
        Me.XrPanel5.ParentStyleUsing.UseBackColor = False
        '
        'TotalKmsCodriver
        '
        Me.TotalKmsCodriver.Dpi = 254
        resources.ApplyResources(Me.TotalKmsCodriver, "TotalKmsCodriver")
        Me.TotalKmsCodriver.Name = "TotalKmsCodriver"
        Me.TotalKmsCodriver.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.TotalKmsCodriver.ParentStyleUsing.UseFont = False
        Me.TotalKmsCodriver.ParentStyleUsing.UseForeColor = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalKmsCodriver.Summary = XrSummary1
        Me.TotalKmsCodriver.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrLabel7
        '
        Me.xrLabel7.Dpi = 254
        resources.ApplyResources(Me.xrLabel7, "xrLabel7")
        Me.xrLabel7.Name = "xrLabel7"
        Me.xrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel7.ParentStyleUsing.UseBorderColor = False
        Me.xrLabel7.ParentStyleUsing.UseFont = False
        Me.xrLabel7.ParentStyleUsing.UseForeColor = False
        Me.xrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'TotalKms
        '
        Me.TotalKms.Dpi = 254
        resources.ApplyResources(Me.TotalKms, "TotalKms")
        Me.TotalKms.Name = "TotalKms"
        Me.TotalKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.TotalKms.ParentStyleUsing.UseFont = False
        Me.TotalKms.ParentStyleUsing.UseForeColor = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalKms.Summary = XrSummary4
        Me.TotalKms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel7})
        Me.GroupFooter2.Dpi = 254
        Me.GroupFooter2.Height = 87
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'XrPanel7
        '
        resources.ApplyResources(Me.XrPanel7, "XrPanel7")
        Me.XrPanel7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XOFKmsCodriver, Me.XrLabel3, Me.XOFKms})
        Me.XrPanel7.Dpi = 254
        Me.XrPanel7.Name = "XrPanel7"
        Me.XrPanel7.ParentStyleUsing.UseBackColor = False
        '
        'XOFKmsCodriver
        '
        Me.XOFKmsCodriver.Dpi = 254
        resources.ApplyResources(Me.XOFKmsCodriver, "XOFKmsCodriver")
        Me.XOFKmsCodriver.Name = "XOFKmsCodriver"
        Me.XOFKmsCodriver.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XOFKmsCodriver.ParentStyleUsing.UseFont = False
        Me.XOFKmsCodriver.ParentStyleUsing.UseForeColor = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFKmsCodriver.Summary = XrSummary2
        Me.XOFKmsCodriver.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.ParentStyleUsing.UseBorderColor = False
        Me.XrLabel3.ParentStyleUsing.UseFont = False
        Me.XrLabel3.ParentStyleUsing.UseForeColor = False
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XOFKms
        '
        Me.XOFKms.Dpi = 254
        resources.ApplyResources(Me.XOFKms, "XOFKms")
        Me.XOFKms.Name = "XOFKms"
        Me.XOFKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XOFKms.ParentStyleUsing.UseFont = False
        Me.XOFKms.ParentStyleUsing.UseForeColor = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFKms.Summary = XrSummary3
        Me.XOFKms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblYear
        '
        Me.lblYear.Dpi = 254
        resources.ApplyResources(Me.lblYear, "lblYear")
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblYear.ParentStyleUsing.UseFont = False
        Me.lblYear.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'repKmsPerConductor
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader, Me.GroupConductor, Me.GroupFlota, Me.GroupFooter1, Me.GroupFooter2})
        Me.Dpi = 254
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Public WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Public WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Public WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Public WithEvents GroupHeader As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents XrPanel4 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel6 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents lblSetmana As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents txtSetmana As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblDay As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblMonth As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupConductor As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblConductor As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupFlota As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblFlotaGrup As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents XrPanel5 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents xrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents XrPanel7 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblFlota As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents lblKmsCodriver As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xEKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xENation As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xBKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xBNation As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblKmsDriver As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblDia As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblMatricula As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalKmsCodriver As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFKmsCodriver As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblYear As DevExpress.XtraReports.UI.XRLabel

#End Region

End Class
