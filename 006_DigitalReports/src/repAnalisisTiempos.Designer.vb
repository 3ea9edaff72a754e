<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repAnalisisTiempos
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repAnalisisTiempos))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.dTNP = New DevExpress.XtraReports.UI.XRLabel
        Me.dTDD = New DevExpress.XtraReports.UI.XRLabel
        Me.dTUC = New DevExpress.XtraReports.UI.XRLabel
        Me.dTPC = New DevExpress.XtraReports.UI.XRLabel
        Me.dCondLost = New DevExpress.XtraReports.UI.XRLabel
        Me.dMaxC = New DevExpress.XtraReports.UI.XRLabel
        Me.dHNP = New DevExpress.XtraReports.UI.XRLabel
        Me.dHP = New DevExpress.XtraReports.UI.XRLabel
        Me.dTP = New DevExpress.XtraReports.UI.XRLabel
        Me.dTPD = New DevExpress.XtraReports.UI.XRLabel
        Me.dFechaLimite = New DevExpress.XtraReports.UI.XRLabel
        Me.dTrabP = New DevExpress.XtraReports.UI.XRLabel
        Me.dTrab = New DevExpress.XtraReports.UI.XRLabel
        Me.dDispP = New DevExpress.XtraReports.UI.XRLabel
        Me.dDisp = New DevExpress.XtraReports.UI.XRLabel
        Me.dCondP = New DevExpress.XtraReports.UI.XRLabel
        Me.dCond = New DevExpress.XtraReports.UI.XRLabel
        Me.dHoresPerPausa = New DevExpress.XtraReports.UI.XRLabel
        Me.dEndTime = New DevExpress.XtraReports.UI.XRLabel
        Me.dBeginTime = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrPanel10 = New DevExpress.XtraReports.UI.XRPanel
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel11 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.GroupConductor = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCardNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCountryXof = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblConductor = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupConductorSemana = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel6 = New DevExpress.XtraReports.UI.XRPanel
        Me.lblSetmana = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.FooterConductorSemana = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.dTNPTotal = New DevExpress.XtraReports.UI.XRLabel
        Me.dTiempoCondExtDiariaNoRealizada = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel5 = New DevExpress.XtraReports.UI.XRPanel
        Me.dTNPSem = New DevExpress.XtraReports.UI.XRLabel
        Me.dTUCSem = New DevExpress.XtraReports.UI.XRLabel
        Me.dTPCSem = New DevExpress.XtraReports.UI.XRLabel
        Me.dCondLostSem = New DevExpress.XtraReports.UI.XRLabel
        Me.dHNPSem = New DevExpress.XtraReports.UI.XRLabel
        Me.dHPSem = New DevExpress.XtraReports.UI.XRLabel
        Me.dTPSem = New DevExpress.XtraReports.UI.XRLabel
        Me.dTrabSem = New DevExpress.XtraReports.UI.XRLabel
        Me.dDispSem = New DevExpress.XtraReports.UI.XRLabel
        Me.dTPDSem = New DevExpress.XtraReports.UI.XRLabel
        Me.dCondSem = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.dTNP, Me.dTDD, Me.dTUC, Me.dTPC, Me.dCondLost, Me.dMaxC, Me.dHNP, Me.dHP, Me.dTP, Me.dTPD, Me.dFechaLimite, Me.dTrabP, Me.dTrab, Me.dDispP, Me.dDisp, Me.dCondP, Me.dCond, Me.dHoresPerPausa, Me.dEndTime, Me.dBeginTime})
        Me.Detail.Height = 17
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'dTNP
        '
        resources.ApplyResources(Me.dTNP, "dTNP")
        Me.dTNP.Name = "dTNP"
        Me.dTNP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTNP.StylePriority.UseForeColor = False
        Me.dTNP.StylePriority.UseTextAlignment = False
        '
        'dTDD
        '
        resources.ApplyResources(Me.dTDD, "dTDD")
        Me.dTDD.Name = "dTDD"
        Me.dTDD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTDD.StylePriority.UseForeColor = False
        Me.dTDD.StylePriority.UseTextAlignment = False
        '
        'dTUC
        '
        resources.ApplyResources(Me.dTUC, "dTUC")
        Me.dTUC.Name = "dTUC"
        Me.dTUC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTUC.StylePriority.UseForeColor = False
        Me.dTUC.StylePriority.UseTextAlignment = False
        '
        'dTPC
        '
        resources.ApplyResources(Me.dTPC, "dTPC")
        Me.dTPC.Name = "dTPC"
        Me.dTPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTPC.StylePriority.UseForeColor = False
        Me.dTPC.StylePriority.UseTextAlignment = False
        '
        'dCondLost
        '
        resources.ApplyResources(Me.dCondLost, "dCondLost")
        Me.dCondLost.Name = "dCondLost"
        Me.dCondLost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dCondLost.StylePriority.UseForeColor = False
        Me.dCondLost.StylePriority.UseTextAlignment = False
        '
        'dMaxC
        '
        resources.ApplyResources(Me.dMaxC, "dMaxC")
        Me.dMaxC.Name = "dMaxC"
        Me.dMaxC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dMaxC.StylePriority.UseForeColor = False
        Me.dMaxC.StylePriority.UseTextAlignment = False
        '
        'dHNP
        '
        resources.ApplyResources(Me.dHNP, "dHNP")
        Me.dHNP.Name = "dHNP"
        Me.dHNP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dHNP.StylePriority.UseForeColor = False
        Me.dHNP.StylePriority.UseTextAlignment = False
        '
        'dHP
        '
        resources.ApplyResources(Me.dHP, "dHP")
        Me.dHP.Name = "dHP"
        Me.dHP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dHP.StylePriority.UseForeColor = False
        Me.dHP.StylePriority.UseTextAlignment = False
        '
        'dTP
        '
        resources.ApplyResources(Me.dTP, "dTP")
        Me.dTP.Name = "dTP"
        Me.dTP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTP.StylePriority.UseForeColor = False
        Me.dTP.StylePriority.UseTextAlignment = False
        '
        'dTPD
        '
        resources.ApplyResources(Me.dTPD, "dTPD")
        Me.dTPD.Name = "dTPD"
        Me.dTPD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTPD.StylePriority.UseForeColor = False
        Me.dTPD.StylePriority.UseTextAlignment = False
        '
        'dFechaLimite
        '
        resources.ApplyResources(Me.dFechaLimite, "dFechaLimite")
        Me.dFechaLimite.Name = "dFechaLimite"
        Me.dFechaLimite.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dFechaLimite.StylePriority.UseForeColor = False
        Me.dFechaLimite.StylePriority.UseTextAlignment = False
        '
        'dTrabP
        '
        resources.ApplyResources(Me.dTrabP, "dTrabP")
        Me.dTrabP.Name = "dTrabP"
        Me.dTrabP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTrabP.StylePriority.UseForeColor = False
        Me.dTrabP.StylePriority.UseTextAlignment = False
        '
        'dTrab
        '
        resources.ApplyResources(Me.dTrab, "dTrab")
        Me.dTrab.Name = "dTrab"
        Me.dTrab.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTrab.StylePriority.UseForeColor = False
        Me.dTrab.StylePriority.UseTextAlignment = False
        '
        'dDispP
        '
        resources.ApplyResources(Me.dDispP, "dDispP")
        Me.dDispP.Name = "dDispP"
        Me.dDispP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dDispP.StylePriority.UseForeColor = False
        Me.dDispP.StylePriority.UseTextAlignment = False
        '
        'dDisp
        '
        resources.ApplyResources(Me.dDisp, "dDisp")
        Me.dDisp.Name = "dDisp"
        Me.dDisp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dDisp.StylePriority.UseForeColor = False
        Me.dDisp.StylePriority.UseTextAlignment = False
        '
        'dCondP
        '
        resources.ApplyResources(Me.dCondP, "dCondP")
        Me.dCondP.Name = "dCondP"
        Me.dCondP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dCondP.StylePriority.UseForeColor = False
        Me.dCondP.StylePriority.UseTextAlignment = False
        '
        'dCond
        '
        resources.ApplyResources(Me.dCond, "dCond")
        Me.dCond.Name = "dCond"
        Me.dCond.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dCond.StylePriority.UseForeColor = False
        Me.dCond.StylePriority.UseTextAlignment = False
        '
        'dHoresPerPausa
        '
        resources.ApplyResources(Me.dHoresPerPausa, "dHoresPerPausa")
        Me.dHoresPerPausa.Name = "dHoresPerPausa"
        Me.dHoresPerPausa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dHoresPerPausa.StylePriority.UseForeColor = False
        Me.dHoresPerPausa.StylePriority.UseTextAlignment = False
        '
        'dEndTime
        '
        resources.ApplyResources(Me.dEndTime, "dEndTime")
        Me.dEndTime.Name = "dEndTime"
        Me.dEndTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dEndTime.StylePriority.UseForeColor = False
        Me.dEndTime.StylePriority.UseTextAlignment = False
        '
        'dBeginTime
        '
        resources.ApplyResources(Me.dBeginTime, "dBeginTime")
        Me.dBeginTime.Name = "dBeginTime"
        Me.dBeginTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dBeginTime.StylePriority.UseForeColor = False
        Me.dBeginTime.StylePriority.UseTextAlignment = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel10, Me.XrLabel1})
        Me.PageHeader.Height = 83
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        '
        'XrPanel10
        '
        resources.ApplyResources(Me.XrPanel10, "XrPanel10")
        Me.XrPanel10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo, Me.XrPictureBox1})
        Me.XrPanel10.Name = "XrPanel10"
        Me.XrPanel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'lblTitulo
        '
        Me.lblTitulo.CanGrow = False
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitulo.StylePriority.UseFont = False
        '
        'XrPictureBox1
        '
        resources.ApplyResources(Me.XrPictureBox1, "XrPictureBox1")
        Me.XrPictureBox1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrPictureBox1.StylePriority.UseBorderColor = False
        Me.XrPictureBox1.StylePriority.UseBorders = False
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel11})
        Me.PageFooter.Height = 21
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrPanel11
        '
        resources.ApplyResources(Me.XrPanel11, "XrPanel11")
        Me.XrPanel11.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel11.Name = "XrPanel11"
        Me.XrPanel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XrPageInfo1
        '
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'XrPageInfo2
        '
        resources.ApplyResources(Me.XrPageInfo2, "XrPageInfo2")
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        '
        'GroupConductor
        '
        Me.GroupConductor.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.GroupConductor.Height = 35
        Me.GroupConductor.Level = 1
        Me.GroupConductor.Name = "GroupConductor"
        resources.ApplyResources(Me.GroupConductor, "GroupConductor")
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel25, Me.XrLabel24, Me.lblCardNumber, Me.lblCountryXof, Me.XrLabel23, Me.lblConductor})
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XrLabel25
        '
        resources.ApplyResources(Me.XrLabel25, "XrLabel25")
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'XrLabel24
        '
        resources.ApplyResources(Me.XrLabel24, "XrLabel24")
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'lblCardNumber
        '
        resources.ApplyResources(Me.lblCardNumber, "lblCardNumber")
        Me.lblCardNumber.Name = "lblCardNumber"
        Me.lblCardNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'lblCountryXof
        '
        resources.ApplyResources(Me.lblCountryXof, "lblCountryXof")
        Me.lblCountryXof.Name = "lblCountryXof"
        Me.lblCountryXof.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'XrLabel23
        '
        resources.ApplyResources(Me.XrLabel23, "XrLabel23")
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'lblConductor
        '
        resources.ApplyResources(Me.lblConductor, "lblConductor")
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'GroupConductorSemana
        '
        Me.GroupConductorSemana.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel6, Me.XrPanel4})
        Me.GroupConductorSemana.Height = 36
        Me.GroupConductorSemana.Name = "GroupConductorSemana"
        resources.ApplyResources(Me.GroupConductorSemana, "GroupConductorSemana")
        '
        'XrPanel6
        '
        resources.ApplyResources(Me.XrPanel6, "XrPanel6")
        Me.XrPanel6.CanGrow = False
        Me.XrPanel6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSetmana})
        Me.XrPanel6.Name = "XrPanel6"
        Me.XrPanel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'lblSetmana
        '
        resources.ApplyResources(Me.lblSetmana, "lblSetmana")
        Me.lblSetmana.Name = "lblSetmana"
        Me.lblSetmana.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSetmana.StylePriority.UseTextAlignment = False
        '
        'XrPanel4
        '
        resources.ApplyResources(Me.XrPanel4, "XrPanel4")
        Me.XrPanel4.CanGrow = False
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel27, Me.XrLabel26, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel11, Me.XrLabel13, Me.XrLabel10, Me.XrLabel8, Me.XrLabel7, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel22, Me.XrLabel21, Me.XrLabel6})
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XrLabel27
        '
        resources.ApplyResources(Me.XrLabel27, "XrLabel27")
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        '
        'XrLabel26
        '
        resources.ApplyResources(Me.XrLabel26, "XrLabel26")
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        '
        'XrLabel20
        '
        resources.ApplyResources(Me.XrLabel20, "XrLabel20")
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        '
        'XrLabel19
        '
        resources.ApplyResources(Me.XrLabel19, "XrLabel19")
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        '
        'XrLabel18
        '
        resources.ApplyResources(Me.XrLabel18, "XrLabel18")
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        '
        'XrLabel17
        '
        resources.ApplyResources(Me.XrLabel17, "XrLabel17")
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        '
        'XrLabel16
        '
        resources.ApplyResources(Me.XrLabel16, "XrLabel16")
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        '
        'XrLabel15
        '
        resources.ApplyResources(Me.XrLabel15, "XrLabel15")
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        '
        'XrLabel11
        '
        resources.ApplyResources(Me.XrLabel11, "XrLabel11")
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        '
        'XrLabel13
        '
        resources.ApplyResources(Me.XrLabel13, "XrLabel13")
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        '
        'XrLabel10
        '
        resources.ApplyResources(Me.XrLabel10, "XrLabel10")
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        '
        'XrLabel8
        '
        resources.ApplyResources(Me.XrLabel8, "XrLabel8")
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        '
        'XrLabel7
        '
        resources.ApplyResources(Me.XrLabel7, "XrLabel7")
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        '
        'XrLabel5
        '
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        '
        'XrLabel4
        '
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        '
        'XrLabel3
        '
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        '
        'XrLabel22
        '
        resources.ApplyResources(Me.XrLabel22, "XrLabel22")
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        '
        'XrLabel21
        '
        resources.ApplyResources(Me.XrLabel21, "XrLabel21")
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        '
        'XrLabel6
        '
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        '
        'FooterConductorSemana
        '
        Me.FooterConductorSemana.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel2, Me.dTiempoCondExtDiariaNoRealizada, Me.XrLabel12, Me.XrPanel5})
        Me.FooterConductorSemana.Height = 90
        Me.FooterConductorSemana.Name = "FooterConductorSemana"
        resources.ApplyResources(Me.FooterConductorSemana, "FooterConductorSemana")
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel29, Me.dTNPTotal})
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XrLabel29
        '
        resources.ApplyResources(Me.XrLabel29, "XrLabel29")
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseForeColor = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        '
        'dTNPTotal
        '
        resources.ApplyResources(Me.dTNPTotal, "dTNPTotal")
        Me.dTNPTotal.Name = "dTNPTotal"
        Me.dTNPTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTNPTotal.StylePriority.UseFont = False
        Me.dTNPTotal.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary1, "XrSummary1")
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dTNPTotal.Summary = XrSummary1
        '
        'dTiempoCondExtDiariaNoRealizada
        '
        resources.ApplyResources(Me.dTiempoCondExtDiariaNoRealizada, "dTiempoCondExtDiariaNoRealizada")
        Me.dTiempoCondExtDiariaNoRealizada.Name = "dTiempoCondExtDiariaNoRealizada"
        Me.dTiempoCondExtDiariaNoRealizada.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTiempoCondExtDiariaNoRealizada.StylePriority.UseFont = False
        Me.dTiempoCondExtDiariaNoRealizada.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary2, "XrSummary2")
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dTiempoCondExtDiariaNoRealizada.Summary = XrSummary2
        '
        'XrLabel12
        '
        resources.ApplyResources(Me.XrLabel12, "XrLabel12")
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        '
        'XrPanel5
        '
        resources.ApplyResources(Me.XrPanel5, "XrPanel5")
        Me.XrPanel5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.dTNPSem, Me.dTUCSem, Me.dTPCSem, Me.dCondLostSem, Me.dHNPSem, Me.dHPSem, Me.dTPSem, Me.dTrabSem, Me.dDispSem, Me.dTPDSem, Me.dCondSem, Me.XrLabel14})
        Me.XrPanel5.Name = "XrPanel5"
        Me.XrPanel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'dTNPSem
        '
        resources.ApplyResources(Me.dTNPSem, "dTNPSem")
        Me.dTNPSem.Name = "dTNPSem"
        Me.dTNPSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTNPSem.StylePriority.UseFont = False
        Me.dTNPSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary3, "XrSummary3")
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dTNPSem.Summary = XrSummary3
        '
        'dTUCSem
        '
        resources.ApplyResources(Me.dTUCSem, "dTUCSem")
        Me.dTUCSem.Name = "dTUCSem"
        Me.dTUCSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTUCSem.StylePriority.UseFont = False
        Me.dTUCSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary4, "XrSummary4")
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dTUCSem.Summary = XrSummary4
        '
        'dTPCSem
        '
        resources.ApplyResources(Me.dTPCSem, "dTPCSem")
        Me.dTPCSem.Name = "dTPCSem"
        Me.dTPCSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTPCSem.StylePriority.UseFont = False
        Me.dTPCSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary5, "XrSummary5")
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dTPCSem.Summary = XrSummary5
        '
        'dCondLostSem
        '
        resources.ApplyResources(Me.dCondLostSem, "dCondLostSem")
        Me.dCondLostSem.Name = "dCondLostSem"
        Me.dCondLostSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dCondLostSem.StylePriority.UseFont = False
        Me.dCondLostSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary6, "XrSummary6")
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dCondLostSem.Summary = XrSummary6
        '
        'dHNPSem
        '
        resources.ApplyResources(Me.dHNPSem, "dHNPSem")
        Me.dHNPSem.Name = "dHNPSem"
        Me.dHNPSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dHNPSem.StylePriority.UseFont = False
        Me.dHNPSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary7, "XrSummary7")
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dHNPSem.Summary = XrSummary7
        '
        'dHPSem
        '
        resources.ApplyResources(Me.dHPSem, "dHPSem")
        Me.dHPSem.Name = "dHPSem"
        Me.dHPSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dHPSem.StylePriority.UseFont = False
        Me.dHPSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary8, "XrSummary8")
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dHPSem.Summary = XrSummary8
        '
        'dTPSem
        '
        resources.ApplyResources(Me.dTPSem, "dTPSem")
        Me.dTPSem.Name = "dTPSem"
        Me.dTPSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTPSem.StylePriority.UseFont = False
        Me.dTPSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary9, "XrSummary9")
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dTPSem.Summary = XrSummary9
        '
        'dTrabSem
        '
        resources.ApplyResources(Me.dTrabSem, "dTrabSem")
        Me.dTrabSem.Name = "dTrabSem"
        Me.dTrabSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTrabSem.StylePriority.UseFont = False
        Me.dTrabSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary10, "XrSummary10")
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dTrabSem.Summary = XrSummary10
        '
        'dDispSem
        '
        resources.ApplyResources(Me.dDispSem, "dDispSem")
        Me.dDispSem.Name = "dDispSem"
        Me.dDispSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dDispSem.StylePriority.UseFont = False
        Me.dDispSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary11, "XrSummary11")
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dDispSem.Summary = XrSummary11
        '
        'dTPDSem
        '
        resources.ApplyResources(Me.dTPDSem, "dTPDSem")
        Me.dTPDSem.Name = "dTPDSem"
        Me.dTPDSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dTPDSem.StylePriority.UseFont = False
        Me.dTPDSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary12, "XrSummary12")
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dTPDSem.Summary = XrSummary12
        '
        'dCondSem
        '
        resources.ApplyResources(Me.dCondSem, "dCondSem")
        Me.dCondSem.Name = "dCondSem"
        Me.dCondSem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dCondSem.StylePriority.UseFont = False
        Me.dCondSem.StylePriority.UseTextAlignment = False
        resources.ApplyResources(XrSummary13, "XrSummary13")
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.dCondSem.Summary = XrSummary13
        '
        'XrLabel14
        '
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel28, Me.XrLabel9})
        Me.ReportFooter.Height = 143
        Me.ReportFooter.Name = "ReportFooter"
        resources.ApplyResources(Me.ReportFooter, "ReportFooter")
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel28.BorderWidth = 1
        resources.ApplyResources(Me.XrLabel28, "XrLabel28")
        Me.XrLabel28.Multiline = True
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 5, 5, 100.0!)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseBorderWidth = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UsePadding = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.BorderWidth = 1
        resources.ApplyResources(Me.XrLabel9, "XrLabel9")
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 5, 5, 100.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseBorderWidth = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UsePadding = False
        '
        'repAnalisisTiempos
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupConductor, Me.GroupConductorSemana, Me.FooterConductorSemana, Me.ReportFooter})
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repAnalisisTiempos.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repAnalisisTiempos.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repAnalisisTiempos.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repAnalisisTiempos.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repAnalisisTiempos.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("repAnalisisTiempos.ExportOptions.Pdf.DocumentOptions.Application")
        Me.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("repAnalisisTiempos.ExportOptions.Pdf.DocumentOptions.Author")
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("repAnalisisTiempos.ExportOptions.Pdf.DocumentOptions.Keywords")
        Me.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("repAnalisisTiempos.ExportOptions.Pdf.DocumentOptions.Subject")
        Me.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("repAnalisisTiempos.ExportOptions.Pdf.DocumentOptions.Title")
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repAnalisisTiempos.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repAnalisisTiempos.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repAnalisisTiempos.ExportOptions.Xlsx.SheetName")
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(25, 25, 25, 25)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "9.2"
        resources.ApplyResources(Me, "$this")
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Public WithEvents XrPanel10 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblCardNumber As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblCountryXof As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblConductor As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel6 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents lblSetmana As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel4 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents FooterConductorSemana As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents XrPanel11 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents GroupConductor As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents dEndTime As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dBeginTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dHoresPerPausa As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dCondLost As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dMaxC As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dHNP As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dHP As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTP As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTPD As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dFechaLimite As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTrabP As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTrab As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dDispP As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dDisp As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dCondP As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dCond As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel5 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents dCondSem As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTPDSem As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupConductorSemana As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents dDispSem As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTrabSem As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTPSem As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dHPSem As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dCondLostSem As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dHNPSem As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTUC As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTPC As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTUCSem As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTPCSem As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTDD As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTNP As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTNPSem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTiempoCondExtDiariaNoRealizada As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents dTNPTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
End Class
