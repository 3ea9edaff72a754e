<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repIncidencies
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerit per al Disseny de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Següent procediment és Requerit pel Disseny de Windows Forms
    'Es pot modificar utilitzant el Disseny de Windows Forms.  
    'No el modifiqui amb l'editor de codi.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repIncidencies))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblVelocitatMitje = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDataIncidencia = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHoraInici = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHoraFi = New DevExpress.XtraReports.UI.XRLabel
        Me.lblVelocitatMaxima = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDescripcio = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMatricula = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrPanel5 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel10 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.GroupHeaderConductorMain = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCardNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCountryXof = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblConductor = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeaderVehiculoMain = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTacografo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeaderVehiculoSub = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel6 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMatricula2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeaderConductorSub = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel9 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel8 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel7 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblConductor2 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblVelocitatMitje, Me.lblDataIncidencia, Me.lblHoraInici, Me.lblHoraFi, Me.lblVelocitatMaxima, Me.lblDescripcio})
        Me.Detail.Dpi = 254!
        Me.Detail.Height = 42
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'lblVelocitatMitje
        '
        Me.lblVelocitatMitje.Dpi = 254!
        resources.ApplyResources(Me.lblVelocitatMitje, "lblVelocitatMitje")
        Me.lblVelocitatMitje.Name = "lblVelocitatMitje"
        Me.lblVelocitatMitje.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblDataIncidencia
        '
        Me.lblDataIncidencia.Dpi = 254!
        resources.ApplyResources(Me.lblDataIncidencia, "lblDataIncidencia")
        Me.lblDataIncidencia.Name = "lblDataIncidencia"
        Me.lblDataIncidencia.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblHoraInici
        '
        Me.lblHoraInici.Dpi = 254!
        resources.ApplyResources(Me.lblHoraInici, "lblHoraInici")
        Me.lblHoraInici.Name = "lblHoraInici"
        Me.lblHoraInici.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblHoraFi
        '
        Me.lblHoraFi.Dpi = 254!
        resources.ApplyResources(Me.lblHoraFi, "lblHoraFi")
        Me.lblHoraFi.Name = "lblHoraFi"
        Me.lblHoraFi.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblVelocitatMaxima
        '
        Me.lblVelocitatMaxima.Dpi = 254!
        resources.ApplyResources(Me.lblVelocitatMaxima, "lblVelocitatMaxima")
        Me.lblVelocitatMaxima.Name = "lblVelocitatMaxima"
        Me.lblVelocitatMaxima.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblDescripcio
        '
        Me.lblDescripcio.Dpi = 254!
        resources.ApplyResources(Me.lblDescripcio, "lblDescripcio")
        Me.lblDescripcio.Name = "lblDescripcio"
        Me.lblDescripcio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblMatricula
        '
        Me.lblMatricula.Dpi = 254!
        resources.ApplyResources(Me.lblMatricula, "lblMatricula")
        Me.lblMatricula.Name = "lblMatricula"
        Me.lblMatricula.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel5})
        Me.PageHeader.Dpi = 254!
        Me.PageHeader.Height = 82
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        '
        'XrPanel5
        '
        resources.ApplyResources(Me.XrPanel5, "XrPanel5")
        Me.XrPanel5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox2, Me.lblTitulo})
        Me.XrPanel5.Dpi = 254!
        Me.XrPanel5.Name = "XrPanel5"
        Me.XrPanel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Dpi = 254!
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.XrPictureBox2, "XrPictureBox2")
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254!
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel10})
        Me.PageFooter.Dpi = 254!
        Me.PageFooter.Height = 66
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrPanel10
        '
        resources.ApplyResources(Me.XrPanel10, "XrPanel10")
        Me.XrPanel10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel10.Dpi = 254!
        Me.XrPanel10.Name = "XrPanel10"
        Me.XrPanel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254!
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254!
        resources.ApplyResources(Me.XrPageInfo2, "XrPageInfo2")
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        '
        'GroupHeaderConductorMain
        '
        Me.GroupHeaderConductorMain.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3})
        Me.GroupHeaderConductorMain.Dpi = 254!
        Me.GroupHeaderConductorMain.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Conductor", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeaderConductorMain.Height = 95
        Me.GroupHeaderConductorMain.Level = 3
        Me.GroupHeaderConductorMain.Name = "GroupHeaderConductorMain"
        Me.GroupHeaderConductorMain.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        resources.ApplyResources(Me.GroupHeaderConductorMain, "GroupHeaderConductorMain")
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel25, Me.XrLabel24, Me.lblCardNumber, Me.lblCountryXof, Me.XrLabel4, Me.lblConductor})
        Me.XrPanel3.Dpi = 254!
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        '
        'XrLabel25
        '
        Me.XrLabel25.Dpi = 254!
        resources.ApplyResources(Me.XrLabel25, "XrLabel25")
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel24
        '
        Me.XrLabel24.Dpi = 254!
        resources.ApplyResources(Me.XrLabel24, "XrLabel24")
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblCardNumber
        '
        resources.ApplyResources(Me.lblCardNumber, "lblCardNumber")
        Me.lblCardNumber.Dpi = 254!
        Me.lblCardNumber.Name = "lblCardNumber"
        Me.lblCardNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblCountryXof
        '
        resources.ApplyResources(Me.lblCountryXof, "lblCountryXof")
        Me.lblCountryXof.Dpi = 254!
        Me.lblCountryXof.Name = "lblCountryXof"
        Me.lblCountryXof.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254!
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblConductor
        '
        resources.ApplyResources(Me.lblConductor, "lblConductor")
        Me.lblConductor.Dpi = 254!
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.CanGrow = False
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        Me.XrPanel2.Dpi = 254!
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254!
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'GroupHeaderVehiculoMain
        '
        Me.GroupHeaderVehiculoMain.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel4})
        Me.GroupHeaderVehiculoMain.Dpi = 254!
        Me.GroupHeaderVehiculoMain.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Matricula", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeaderVehiculoMain.Height = 103
        Me.GroupHeaderVehiculoMain.Level = 4
        Me.GroupHeaderVehiculoMain.Name = "GroupHeaderVehiculoMain"
        Me.GroupHeaderVehiculoMain.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        resources.ApplyResources(Me.GroupHeaderVehiculoMain, "GroupHeaderVehiculoMain")
        '
        'XrPanel4
        '
        resources.ApplyResources(Me.XrPanel4, "XrPanel4")
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMatricula, Me.XrLabel10, Me.XrLabel21, Me.lblTacografo, Me.XrLabel26, Me.XrLabel27})
        Me.XrPanel4.Dpi = 254!
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254!
        resources.ApplyResources(Me.XrLabel10, "XrLabel10")
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 254!
        resources.ApplyResources(Me.XrLabel21, "XrLabel21")
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblTacografo
        '
        resources.ApplyResources(Me.lblTacografo, "lblTacografo")
        Me.lblTacografo.Dpi = 254!
        Me.lblTacografo.Name = "lblTacografo"
        Me.lblTacografo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel26
        '
        resources.ApplyResources(Me.XrLabel26, "XrLabel26")
        Me.XrLabel26.Dpi = 254!
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel27
        '
        Me.XrLabel27.Dpi = 254!
        resources.ApplyResources(Me.XrLabel27, "XrLabel27")
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'GroupHeaderVehiculoSub
        '
        Me.GroupHeaderVehiculoSub.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel6, Me.XrPanel1, Me.XrPanel2})
        Me.GroupHeaderVehiculoSub.Dpi = 254!
        Me.GroupHeaderVehiculoSub.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Matricula", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeaderVehiculoSub.Height = 92
        Me.GroupHeaderVehiculoSub.Level = 2
        Me.GroupHeaderVehiculoSub.Name = "GroupHeaderVehiculoSub"
        Me.GroupHeaderVehiculoSub.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        resources.ApplyResources(Me.GroupHeaderVehiculoSub, "GroupHeaderVehiculoSub")
        '
        'XrPanel6
        '
        resources.ApplyResources(Me.XrPanel6, "XrPanel6")
        Me.XrPanel6.CanGrow = False
        Me.XrPanel6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel23, Me.lblMatricula2})
        Me.XrPanel6.Dpi = 254!
        Me.XrPanel6.Name = "XrPanel6"
        Me.XrPanel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 254!
        resources.ApplyResources(Me.XrLabel23, "XrLabel23")
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblMatricula2
        '
        Me.lblMatricula2.Dpi = 254!
        resources.ApplyResources(Me.lblMatricula2, "lblMatricula2")
        Me.lblMatricula2.Name = "lblMatricula2"
        Me.lblMatricula2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16})
        Me.XrPanel1.Dpi = 254!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254!
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 254!
        resources.ApplyResources(Me.XrLabel12, "XrLabel12")
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel13
        '
        Me.XrLabel13.Dpi = 254!
        resources.ApplyResources(Me.XrLabel13, "XrLabel13")
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel14
        '
        Me.XrLabel14.Dpi = 254!
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254!
        resources.ApplyResources(Me.XrLabel15, "XrLabel15")
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254!
        resources.ApplyResources(Me.XrLabel16, "XrLabel16")
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'GroupHeaderConductorSub
        '
        Me.GroupHeaderConductorSub.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel9, Me.XrPanel8, Me.XrPanel7})
        Me.GroupHeaderConductorSub.Dpi = 254!
        Me.GroupHeaderConductorSub.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Conductor", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeaderConductorSub.Height = 92
        Me.GroupHeaderConductorSub.Level = 1
        Me.GroupHeaderConductorSub.Name = "GroupHeaderConductorSub"
        Me.GroupHeaderConductorSub.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        resources.ApplyResources(Me.GroupHeaderConductorSub, "GroupHeaderConductorSub")
        '
        'XrPanel9
        '
        resources.ApplyResources(Me.XrPanel9, "XrPanel9")
        Me.XrPanel9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel34})
        Me.XrPanel9.Dpi = 254!
        Me.XrPanel9.Name = "XrPanel9"
        Me.XrPanel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        '
        'XrLabel34
        '
        Me.XrLabel34.Dpi = 254!
        resources.ApplyResources(Me.XrLabel34, "XrLabel34")
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrPanel8
        '
        resources.ApplyResources(Me.XrPanel8, "XrPanel8")
        Me.XrPanel8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20, Me.XrLabel29, Me.XrLabel22, Me.XrLabel31, Me.XrLabel32, Me.XrLabel33})
        Me.XrPanel8.Dpi = 254!
        Me.XrPanel8.Name = "XrPanel8"
        Me.XrPanel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        '
        'XrLabel20
        '
        Me.XrLabel20.Dpi = 254!
        resources.ApplyResources(Me.XrLabel20, "XrLabel20")
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel29
        '
        Me.XrLabel29.Dpi = 254!
        resources.ApplyResources(Me.XrLabel29, "XrLabel29")
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 254!
        resources.ApplyResources(Me.XrLabel22, "XrLabel22")
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel31
        '
        Me.XrLabel31.Dpi = 254!
        resources.ApplyResources(Me.XrLabel31, "XrLabel31")
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 254!
        resources.ApplyResources(Me.XrLabel32, "XrLabel32")
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrLabel33
        '
        Me.XrLabel33.Dpi = 254!
        resources.ApplyResources(Me.XrLabel33, "XrLabel33")
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'XrPanel7
        '
        resources.ApplyResources(Me.XrPanel7, "XrPanel7")
        Me.XrPanel7.CanGrow = False
        Me.XrPanel7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel19, Me.lblConductor2})
        Me.XrPanel7.Dpi = 254!
        Me.XrPanel7.Name = "XrPanel7"
        Me.XrPanel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        '
        'XrLabel19
        '
        Me.XrLabel19.Dpi = 254!
        resources.ApplyResources(Me.XrLabel19, "XrLabel19")
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'lblConductor2
        '
        Me.lblConductor2.Dpi = 254!
        resources.ApplyResources(Me.lblConductor2, "lblConductor2")
        Me.lblConductor2.Name = "lblConductor2"
        Me.lblConductor2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel17})
        Me.GroupHeader1.Dpi = 254!
        Me.GroupHeader1.Height = 42
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        '
        'XrLabel17
        '
        Me.XrLabel17.Dpi = 254!
        resources.ApplyResources(Me.XrLabel17, "XrLabel17")
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18})
        Me.GroupFooter1.Dpi = 254!
        Me.GroupFooter1.Height = 21
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254!)
        resources.ApplyResources(Me.GroupFooter1, "GroupFooter1")
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 254!
        resources.ApplyResources(Me.XrLabel18, "XrLabel18")
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254!)
        '
        'repIncidencies
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeaderConductorMain, Me.GroupHeaderVehiculoMain, Me.GroupHeaderVehiculoSub, Me.GroupHeaderConductorSub, Me.GroupHeader1, Me.GroupFooter1})
        Me.Dpi = 254.0!
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repIncidencies.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repIncidencies.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repIncidencies.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repIncidencies.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repIncidencies.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = Nothing
        Me.ExportOptions.Pdf.DocumentOptions.Author = Nothing
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = Nothing
        Me.ExportOptions.Pdf.DocumentOptions.Subject = Nothing
        Me.ExportOptions.Pdf.DocumentOptions.Title = Nothing
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repIncidencies.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repIncidencies.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repIncidencies.ExportOptions.Xlsx.SheetName")
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "9.2"
        resources.ApplyResources(Me, "$this")
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Public WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Public WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Public WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Public WithEvents lblMatricula As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblDataIncidencia As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblHoraInici As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblHoraFi As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblVelocitatMaxima As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblDescripcio As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupHeaderConductorMain As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblCardNumber As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblCountryXof As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblConductor As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupHeaderVehiculoMain As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents XrPanel4 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblTacografo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupHeaderVehiculoSub As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents GroupHeaderConductorSub As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents XrPanel7 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents lblConductor2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblVelocitatMitje As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel8 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel6 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblMatricula2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel9 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPanel5 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPanel10 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
End Class
